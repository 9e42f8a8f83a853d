Imports System.IO

Public Class FtpImage
	''' <summary>
	''' Starting every field as String.Empty means the properties never return Nothing on a
	''' default-built instance.
	''' </summary>
	Public Sub New()
		p_Codart = String.Empty
		p_PercorsoLocale = String.Empty
		p_CartellaRemota = String.Empty
	End Sub
	''' <summary>
	''' Values are kept exactly as passed, Nothing included, and no path or slash checks are made
	''' here.
	''' </summary>
	Public Sub New(Codart As String, PercorsoLocale As String, CartellaRemota As String)
		p_Codart = Codart
		p_PercorsoLocale = PercorsoLocale
		p_CartellaRemota = CartellaRemota
	End Sub
	Private p_Codart As String
	Public Property Codart As String
		Get
			Return p_Codart
		End Get
		Set(value As String)
			p_Codart = value
		End Set
	End Property
	Private p_PercorsoLocale As String
	''' <summary>
	''' Percorso nel disco locale del file da inviare
	''' </summary>
	Public Property PercorsoLocale As String
		Get
			Return p_PercorsoLocale
		End Get
		Set(value As String)
			p_PercorsoLocale = value
		End Set
	End Property
	Private p_CartellaRemota As String
	''' <summary>
	''' Cartella remota dove l'immagine dovrà essere caricata, terminata la procedura.
	''' Verrà automaticamente aggiunto lo slash "/" nella parte finale, se non presente.
	''' Se è una immagine singola (concessa anche l'omissione dello slash nella parte
	''' finale del nome cartella remota) il nome del file remoto sarà la somma del
	''' Codart, se indicato, e del nome originale del file.
	''' Se il valore indicato fa riferimento a una cartella (ri-specificando lo
	''' slash finale) e si tratta di immagini multiple il nome assegnato sarà
	''' il Codart, se indicato, aggiunto ad un progressivo.
	''' In tutti gli altri casi il Codart non ha rilevanza.
	''' </summary>
	Public Property CartellaRemota As String
		Get
			Return p_CartellaRemota
		End Get
		Set(value As String)
			' Stored unchanged: this class adds no trailing slash, so the value read back is the
			' value set.
			p_CartellaRemota = value
		End Set
	End Property
End Class
