Imports System.Windows

''' <summary>
''' Questa Window serve per editare il campo HTML di una registrazione dei cataloghi
''' Web. Può essere modale o non modale. L'invocante imposterà il testo attuale di HTML,
''' lo modificherà e alla fine otterrà il nuovo testo dal campo HTML.
''' </summary>
Partial Public Class HtmlEditorWindow

	''' <summary>
	''' Reads and writes the hosted HtmlTextbox directly, keeping no separate copy, so
	''' InitializeComponent must have run first.
	''' </summary>
	Public Property HTML As String
		Get
			Return htmlTextBox.Text
		End Get
		Set(value As String)
			htmlTextBox.Text = value
		End Set
	End Property

	''' <summary>
	''' Setting DialogResult closes a window opened with ShowDialog; one opened with Show, where
	''' it throws InvalidOperationException, is closed directly.
	''' </summary>
	Private Sub OkButton_Click(sender As Object, e As RoutedEventArgs)
		Try
			Me.DialogResult = True
		Catch ex As InvalidOperationException
			Me.Close()
		End Try
	End Sub

	Private Sub CancelButton_Click(sender As Object, e As RoutedEventArgs)
		Try
			Me.DialogResult = False
		Catch ex As InvalidOperationException
			Me.Close()
		End Try
	End Sub

	Public Sub New()
		' Chiamata richiesta dalla finestra di progettazione.
		InitializeComponent()
		' Aggiungi le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
		Util.LoadWindowIcon(Me, My.Resources.Icon_Document)
	End Sub

End Class
