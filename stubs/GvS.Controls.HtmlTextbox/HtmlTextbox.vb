' Stand-in for the GvS HtmlTextbox control, which no package registry serves: a Windows Forms
' control that edits the HTML as plain text in a multiline text box.
Namespace GvS.Controls

    Public Class HtmlTextbox
        Inherits System.Windows.Forms.TextBox

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            AcceptsTab = True
            ScrollBars = System.Windows.Forms.ScrollBars.Both
        End Sub

    End Class

End Namespace
