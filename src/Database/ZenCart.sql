CREATE TABLE [Checksums] ([Codart] TEXT(50) NOT NULL CONSTRAINT [PK_Checksums] PRIMARY KEY, [Checksum] MEMO)
