' Shows the lines of a comma-separated contacts file from the startup folder in a three-column
' grid, either all of them or only those whose first field starts with a chosen letter. The letter
' buttons only set the value of gtb1. Its ValueChanged handler sets lblLetter and then either
' calls AbrirArquivoTexto to filter by that letter or, at value 0, loads every line through
' cbtnAll_ClickButtonArea. Filtering copies the matching lines to a temp file, counts them, sizes
' the grid, and then reads the temp file back into the rows. The add button opens a separate entry
' form.
Imports System.IO
Public Class frmContatos
#Region "Variaveis Globais"
    ''' <summary>
    ''' True only while cbtnAll_ClickButtonArea moves gtb1 to 0. This keeps the case-0 branch of
    ''' gtb1_ValueChanged from calling that handler again while it is already running.
    ''' </summary>
    Dim blnAll As Boolean
    ''' <summary>
    ''' Each line is split on commas, and fields 0 to 2 fill the three grid columns. A line with
    ''' fewer than three fields makes the fill loops throw when they index arr(1) or arr(2).
    ''' </summary>
    Dim strContatos As String = Application.StartupPath & "\contatos.txt"
    ''' <summary>
    ''' Scratch file rebuilt on every letter filter. It holds only the lines that matched the
    ''' current letter.
    ''' </summary>
    Dim strTemp As String = Application.StartupPath & "\temp.txt"
#End Region

#Region "Funcoes, subs"
    ''' <summary>
    ''' Makes two passes. The first copies every line of fname whose first field starts with
    ''' lblLetter.Text into strTemp and counts them. The second sizes dgv1 to that count and fills
    ''' it from strTemp. Read or parse errors in either pass are caught and ignored.
    ''' </summary>
    Private Sub AbrirArquivoTexto(ByVal fname As String)
        Dim intCount As Integer = 0

        ' The writer below opens strTemp in append mode, so the file must be emptied first.
        ' Otherwise lines kept from the previous letter would sit at the top, and the second pass,
        ' which reads only the first intCount lines, would read those instead.
        If File.Exists(strTemp) = True Then
            System.IO.File.Delete(strTemp)
        End If


        ' File.Create returns an open stream. Closing it at once releases the new empty file so
        ' the StreamWriter below can open it.
        Dim sr1 As StreamReader = New StreamReader(File.Create(strTemp))
        sr1.Close()
        sr1.Dispose()
        ' Selecting everything and then clearing the selection leaves no cell selected before the
        ' rows are replaced.
        Me.dgv1.SelectAll()
        Me.dgv1.ClearSelection()
        Try
            Dim file As New System.IO.FileStream(fname, IO.FileMode.Open, IO.FileAccess.Read)
            Dim sw As StreamWriter = New StreamWriter(strTemp, True)
            Dim sr As New StreamReader(file)
            Dim line As String
            Dim arr() As String
            line = sr.ReadLine
            Do Until line Is Nothing
                ' The string "," is converted to its single comma character for Split. A comma
                ' inside a field therefore shifts the later fields into the wrong columns.
                arr = line.Split(",")
                ' StartsWith here is case-sensitive. With the letter "A", a line starting "Ana,"
                ' matches but one starting "ana," does not.
                If arr(0).StartsWith(Me.lblLetter.Text) = True Then
                    intCount = intCount + 1
                    sw.WriteLine(line)
                End If
                line = sr.ReadLine
            Loop
            file.Close()
            sw.Close()
            sw.Dispose()
            sr.Close()
        Catch ex As Exception

        End Try
        ' intCount decides both the row count and whether the empty-letter message is shown. If
        ' the file cannot be read, intCount stays 0, the grid is emptied and the message is shown.
        If intCount > 0 Then
            ' RowCount must be set before the loop so that Rows(i) exists for every index from 0
            ' to intCount - 1.
            Me.dgv1.RowCount = intCount
            Try
                ' Reads back the file written in the first pass, which by now holds exactly
                ' intCount lines.
                Dim sr As StreamReader = File.OpenText(strTemp)
                Dim arr() As String
                Dim line As String
                line = sr.ReadLine
                ' The temp file holds exactly intCount lines, one per grid row. That makes this prefix
                ' check always true here. For example, 3 names starting with "B" give rows 0 to 2.
                For i = 0 To Me.dgv1.RowCount - 1
                    arr = line.Split(",")
                    If arr(0).StartsWith(Me.lblLetter.Text) = True Then
                        Me.dgv1.Rows(i).Cells(0).Value = arr(0)
                        Me.dgv1.Rows(i).Cells(1).Value = arr(1)
                        Me.dgv1.Rows(i).Cells(2).Value = arr(2)
                        ' Repaints the grid after each row, so rows appear one by one as they are
                        ' filled.
                        Me.dgv1.Update()
                    End If
                    line = sr.ReadLine

                Next
                sr.Close()
                sr.Dispose()
            Catch ex As Exception

            End Try
        Else
            ' Setting RowCount to 0 removes rows left over from the previous letter, so the grid
            ' is empty while the message is shown.
            Me.dgv1.RowCount = 0
            MessageBox.Show("Não existe contato para a letra selecionada. Grave o contato para esta letra .", "Erro")
        End If
    End Sub



#End Region

    ''' <summary>
    ''' Value n maps to the nth letter: 1 gives "A" and 26 gives "Z". Value 0 sets the label and,
    ''' unless cbtnAll set it, loads the full list through cbtnAll, because a prefix search for "ALL"
    ''' would match only names starting with "ALL".
    ''' </summary>
    Private Sub gtb1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gtb1.ValueChanged
        ' A value outside 0 to 26 matches no case, so the label and the grid stay as they were.
        Select Case gtb1.Value
            Case 0
                Me.lblLetter.Text = "ALL"
                If blnAll = False Then
                    ' Nothing is passed as the mouse arguments because that handler never reads e.
                    cbtnAll_ClickButtonArea(Me.cbtnAll, Nothing)
                End If
            Case 1
                Me.lblLetter.Text = "A"
                AbrirArquivoTexto(strContatos)
            Case 2
                Me.lblLetter.Text = "B"
                AbrirArquivoTexto(strContatos)
            Case 3
                Me.lblLetter.Text = "C"
                AbrirArquivoTexto(strContatos)
            Case 4
                Me.lblLetter.Text = "D"
                AbrirArquivoTexto(strContatos)
            Case 5
                Me.lblLetter.Text = "E"
                AbrirArquivoTexto(strContatos)
            Case 6
                Me.lblLetter.Text = "F"
                AbrirArquivoTexto(strContatos)
            Case 7
                Me.lblLetter.Text = "G"
                AbrirArquivoTexto(strContatos)
            Case 8
                Me.lblLetter.Text = "H"
                AbrirArquivoTexto(strContatos)
            Case 9
                Me.lblLetter.Text = "I"
                AbrirArquivoTexto(strContatos)
            Case 10
                Me.lblLetter.Text = "J"
                AbrirArquivoTexto(strContatos)
            Case 11
                Me.lblLetter.Text = "K"
                AbrirArquivoTexto(strContatos)
            Case 12
                Me.lblLetter.Text = "L"
                AbrirArquivoTexto(strContatos)
            Case 13
                Me.lblLetter.Text = "M"
                AbrirArquivoTexto(strContatos)
            Case 14
                Me.lblLetter.Text = "N"
                AbrirArquivoTexto(strContatos)
            Case 15
                Me.lblLetter.Text = "O"
                AbrirArquivoTexto(strContatos)
            Case 16
                Me.lblLetter.Text = "P"
                AbrirArquivoTexto(strContatos)
            Case 17
                Me.lblLetter.Text = "Q"
                AbrirArquivoTexto(strContatos)
            Case 18
                Me.lblLetter.Text = "R"
                AbrirArquivoTexto(strContatos)
            Case 19
                Me.lblLetter.Text = "S"
                AbrirArquivoTexto(strContatos)
            Case 20
                Me.lblLetter.Text = "T"
                AbrirArquivoTexto(strContatos)
            Case 21
                Me.lblLetter.Text = "U"
                AbrirArquivoTexto(strContatos)
            Case 22
                Me.lblLetter.Text = "V"
                AbrirArquivoTexto(strContatos)
            Case 23
                Me.lblLetter.Text = "W"
                AbrirArquivoTexto(strContatos)
            Case 24
                Me.lblLetter.Text = "X"
                AbrirArquivoTexto(strContatos)
            Case 25
                Me.lblLetter.Text = "Y"
                AbrirArquivoTexto(strContatos)
            Case 26
                Me.lblLetter.Text = "Z"
                AbrirArquivoTexto(strContatos)
        End Select
    End Sub

    ''' <summary>
    ''' Lists every contact. It first moves gtb1 to 0 under the blnAll guard so the control and
    ''' label show "ALL". It then reads strContatos once to count its lines, sizes dgv1 to that
    ''' count, and reads the file again to fill the rows.
    ''' </summary>
    Private Sub cbtnAll_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnAll.ClickButtonArea
        blnAll = True
        ' If this changes the value, gtb1_ValueChanged runs its case-0 branch and sets lblLetter
        ' to "ALL". Because blnAll is True, that branch does not call back into this handler.
        Me.gtb1.Value = 0
        blnAll = False
        Dim intCount As Integer = 0
        Me.dgv1.SelectAll()
        Me.dgv1.ClearSelection()

        Try
            Dim file As New System.IO.FileStream(strContatos, IO.FileMode.Open, IO.FileAccess.Read)
            Dim sr As New StreamReader(file)
            Dim line As String

            line = sr.ReadLine
            Do Until line Is Nothing
                intCount = intCount + 1
                line = sr.ReadLine
            Loop
            ' If the count pass fails, for example because the file is missing, its error is
            ' swallowed and intCount stays 0. The grid is then emptied instead of showing an error.
            file.Close()
        Catch ex As Exception

        End Try

        ' With intCount 0 the grid is emptied and the fill loop below runs zero times.
        Me.dgv1.RowCount = intCount


        Try
            Dim file As New System.IO.FileStream(strContatos, IO.FileMode.Open, IO.FileAccess.Read)
            Dim sr As New StreamReader(file)
            Dim arr() As String
            Dim line As String
            line = sr.ReadLine
            ' For a 3-line file, rows 0 to 2 are filled. The read after row 2 returns Nothing, and
            ' Exit For ends the loop at the same point the For itself would.
            For i = 0 To Me.dgv1.RowCount - 1
                arr = line.Split(",")
                Me.dgv1.Rows(i).Cells(0).Value = arr(0)
                Me.dgv1.Rows(i).Cells(1).Value = arr(1)
                Me.dgv1.Rows(i).Cells(2).Value = arr(2)
                Me.dgv1.Update()
                line = sr.ReadLine
                If line Is Nothing Then
                    Exit For
                End If
            Next
            file.Close()
        Catch ex As Exception
            ' Unlike the filter path, errors here are shown to the user. If a line has fewer than
            ' three fields, the rows before it stay filled and the rest stay empty.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each letter button only sets gtb1 to that letter's position, 1 to 26. The grid is loaded by
    ''' gtb1_ValueChanged.
    ''' </summary>
    Private Sub cbtnA_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnA.ClickButtonArea
        Me.gtb1.Value = 1
    End Sub

    Private Sub cbtnB_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnB.ClickButtonArea
        Me.gtb1.Value = 2
    End Sub

    Private Sub cbtnC_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnC.ClickButtonArea
        Me.gtb1.Value = 3
    End Sub

    Private Sub cbtnD_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnD.ClickButtonArea
        Me.gtb1.Value = 4
    End Sub

    Private Sub cbtnE_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnE.ClickButtonArea
        Me.gtb1.Value = 5
    End Sub

    Private Sub cbtnF_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnF.ClickButtonArea
        Me.gtb1.Value = 6
    End Sub

    Private Sub cbtnG_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnG.ClickButtonArea
        Me.gtb1.Value = 7
    End Sub

    Private Sub cbtnH_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnH.ClickButtonArea
        Me.gtb1.Value = 8
    End Sub

    Private Sub cbtnI_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnI.ClickButtonArea
        Me.gtb1.Value = 9
    End Sub

    Private Sub cbtnJ_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnJ.ClickButtonArea
        Me.gtb1.Value = 10
    End Sub

    Private Sub cbtnK_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnK.ClickButtonArea
        Me.gtb1.Value = 11
    End Sub

    Private Sub cbtnL_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnL.ClickButtonArea
        Me.gtb1.Value = 12
    End Sub

    Private Sub cbtnM_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnM.ClickButtonArea
        Me.gtb1.Value = 13
    End Sub

    Private Sub cbtnN_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnN.ClickButtonArea
        Me.gtb1.Value = 14
    End Sub

    Private Sub cbtnO_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnO.ClickButtonArea
        Me.gtb1.Value = 15
    End Sub

    Private Sub cbtnP_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnP.ClickButtonArea
        Me.gtb1.Value = 16
    End Sub

    Private Sub cbtnQ_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnQ.ClickButtonArea
        Me.gtb1.Value = 17
    End Sub

    Private Sub cbtnR_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnR.ClickButtonArea
        Me.gtb1.Value = 18
    End Sub

    Private Sub cbtnS_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnS.ClickButtonArea
        Me.gtb1.Value = 19
    End Sub

    Private Sub cbtnT_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnT.ClickButtonArea
        Me.gtb1.Value = 20
    End Sub

    Private Sub cbtnU_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnU.ClickButtonArea
        Me.gtb1.Value = 21
    End Sub

    Private Sub cbtnV_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnV.ClickButtonArea
        Me.gtb1.Value = 22
    End Sub

    Private Sub cbtnW_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnW.ClickButtonArea
        Me.gtb1.Value = 23
    End Sub

    Private Sub cbtnX_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnX.ClickButtonArea
        Me.gtb1.Value = 24
    End Sub

    Private Sub cbtnY_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnY.ClickButtonArea
        Me.gtb1.Value = 25
    End Sub

    Private Sub cbtnZ_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnZ.ClickButtonArea
        Me.gtb1.Value = 26
    End Sub

    Private Sub cbtnAddContact_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnAddContact.ClickButtonArea
        ' A new entry form is created on every click, and its three fields are blanked before it
        ' is shown. Show is modeless, so this handler returns at once and the grid is not reloaded
        ' after a contact is added there.
        Dim frm As New frmIncluirContato
        frm.txtNome.Text = ""
        frm.txtEmail.Text = ""
        frm.txtTelefone.Text = ""
        frm.Show()
    End Sub

End Class
