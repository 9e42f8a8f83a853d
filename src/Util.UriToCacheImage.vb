' A one-way WPF binding converter turns a text path or URI into a bitmap. The file is read
' completely when the converter runs, and any cached copy is bypassed, so the image shows the
' file's current contents.
Imports System.Globalization
Imports System.Windows.Data

Public Class UriToCacheImageConverter
    Implements IValueConverter


#Region "IValueConverter Members"

    Public Function Convert(ByVal value As Object, ByVal targetType As System.Type, ByVal parameter As Object, ByVal culture As System.Globalization.CultureInfo) As Object Implements System.Windows.Data.IValueConverter.Convert

        ' A null value goes back to the binding unchanged, and an empty string gives Nothing, so
        ' the target shows no image.
        If value Is Nothing Then
            Return value
        End If

        If String.IsNullOrEmpty(value.ToString) Then
            Return Nothing
        End If

        Dim bi As New Windows.Media.Imaging.BitmapImage
        bi.BeginInit()
        ' The Uri constructor needs an absolute path or URI; relative text throws
        ' UriFormatException.
        bi.UriSource = New Uri(value.ToString)
        ' OnLoad decodes the whole image during EndInit, so the source file is not held open
        ' afterwards.
        bi.CacheOption = Windows.Media.Imaging.BitmapCacheOption.OnLoad
        ' Skipping the image cache means an image replaced on disk under the same URI is read
        ' again.
        bi.CreateOptions = Windows.Media.Imaging.BitmapCreateOptions.IgnoreImageCache
        bi.EndInit()

        Return bi

    End Function

    Public Function ConvertBack(ByVal value As Object, ByVal targetType As System.Type, ByVal parameter As Object, ByVal culture As System.Globalization.CultureInfo) As Object Implements System.Windows.Data.IValueConverter.ConvertBack

        ' Bindings using this converter must be one-way, because converting back always throws.
        Throw New NotImplementedException("La conversione bidirezionale non è supportata.")

    End Function

#End Region

End Class
