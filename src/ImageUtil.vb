Imports System.Runtime.InteropServices
Imports System.Windows.Controls
Imports System.Windows.Media
Imports System.Windows.Media.Imaging

''' <summary>
''' Questa classe espone alcune funzionalità di gestione delle immagini JPEG, PNG
''' BMP, ecc. (importate come file locali, come URL o altro). Dettagli sui formati
''' gestiti sul
''' sito MSDN https://msdn.microsoft.com/en-us/library/9t4syfhh%28v=vs.95%29.aspx
''' su cui sono riportate anche le limitazioni note.
''' </summary>
Public Class ImageUtil

	''' <summary>
	''' Questo metodo prende in input una frame corrispondente a una immagine BMP
	''' JPEG o PNG e specificando le dimensioni massime restituisce un'altra frame
	''' scalata con le dimensioni richieste e con l'aspect ratio originario.
	''' Può essere usata per prove di scala con i controlli da passare alla funzione,
	''' anche se sarebbe opportuno fare un controllo delle dimensioni da scalare in
	''' modo predeterminato.
	''' </summary>
	''' <param name="frame">La frame da scalare</param>
	''' <param name="Width">La larghezza massima</param>
	''' <param name="Height">L'altezza massima</param>
	''' <returns>Restituisce una frame scalata con le dimensioni indicate</returns>
	Public Shared Function ScaleFixedSize(ByVal frame As BitmapFrame, ByVal Width As Integer, ByVal Height As Integer) As BitmapFrame
		' frame.Width and Height are in device-independent units, which are pixels at 96 dpi,
		' and are rounded here to whole units.
		Dim framewidth As Integer = CInt(frame.Width)
		Dim frameheight As Integer = CInt(frame.Height)
		Dim ratio As Single = 0
		Dim ratiow As Single = 0
		Dim ratioh As Single = 0
		Dim imageoffx As Integer = 0
		Dim imageoffy As Integer = 0

		ratiow = Width / framewidth
		ratioh = Height / frameheight
		' The smaller ratio makes the result fit inside both limits while keeping the aspect
		' ratio; on a tie both values are equal.
		If (ratioh < ratiow) Then
			ratio = ratioh
			imageoffx = Convert.ToInt32((Width - (framewidth / ratio)) / 2) ' center the image
		Else
			ratio = ratiow
			imageoffy = Convert.ToInt32((Height - (frameheight / ratio)) / 2) ' center the image
		End If

		Dim numerator As Integer = CInt((framewidth * ratio))
		Dim denominator As Integer = CInt((frameheight * ratio))
		' Multiplying by 96 and dividing by DpiX or DpiY turns the unit factor into a pixel
		' factor, so the result is numerator by denominator pixels. For example, a 600x450 px
		' frame at 72 dpi is 800x600 units; with 200x200 the ratio is 0.25, the X factor is
		' 0.25*96/72, about 0.333, and the result is 200x150 px.
		Return BitmapFrame.Create(New TransformedBitmap(frame, New ScaleTransform(numerator / frame.Width * 96 / frame.DpiX, denominator / frame.Height * 96 / frame.DpiY, 0, 0)))
		' 2015 04 20 Modifica inserita per creare immagini con risoluzione standard 96 dpi
	End Function

End Class
