Public Class Procedura_guidata

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Shows msg in a message box titled Errore, with the message of ex when one is given.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal msg As String, ByVal ex As Exception)
        If ex IsNot Nothing Then
            msg = msg & vbCrLf & ex.Message
        End If
        MessageBox.Show(Me, msg, My.Resources.Errore, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
