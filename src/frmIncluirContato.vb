Imports System.IO
''' <summary>
''' Add-contact form. Gravar appends the three fields as one line "nome,email,telefone" to the
''' contacts file that frmContatos reads, then closes. The file is created where it is missing.
''' </summary>
Public Class frmIncluirContato
#Region "Variaveis Globais"
    Dim strContatos As String = Application.StartupPath & "\contatos.txt"
#End Region

    Private Sub cbtnGravar_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnGravar.ClickButtonArea
        Dim sw As StreamWriter = New StreamWriter(strContatos, True)
        sw.WriteLine(Me.txtNome.Text & "," & Me.txtEmail.Text & "," & Me.txtTelefone.Text)
        sw.Close()
        sw.Dispose()
        Me.Close()
    End Sub

End Class
