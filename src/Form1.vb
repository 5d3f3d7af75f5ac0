Public Class Form1

    Dim tData As String
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub ButtonX1_Click(ByVal sender As Object, _
                           ByVal e As System.EventArgs) Handles ButtonX1.Click
        Do
            Cursor = Cursors.WaitCursor
            Try
                ' The end marker is searched from the start marker on, so each pass removes the
                ' first remaining pair, even after a stray end marker.
                Dim tStartIndex As Integer = TextBoxX_Data.Text.IndexOf(TextBoxX2.Text)
                Dim tEndIndex As Integer = TextBoxX_Data.Text.IndexOf(TextBoxX3.Text, tStartIndex)
                ' The span runs from the start marker through the end of the end marker. For
                ' example, start 5, end 20 and end marker length 8 give 23 characters.
                Dim tLength As Integer = tEndIndex - tStartIndex + TextBoxX3.Text.Length
                ' Without an end marker there is no span; a span of no characters (an empty end marker) would
                ' loop forever in All mode.
                If tEndIndex = -1 OrElse tLength = 0 Then Exit Do
                TextBoxX_Data.Text = TextBoxX_Data.Text.Remove(tStartIndex, tLength)
                If CheckBoxX_Single.Checked = True Then Exit Do
            Catch ex As Exception
                ' IndexOf throws once no start marker is left, as the end marker is then searched
                ' from -1.
                Exit Do
            End Try
        Loop
        Cursor = Cursors.Default
    End Sub

    Private Sub ButtonItem_Open_Click(ByVal sender As Object, _
                           ByVal e As System.EventArgs) Handles ButtonItem_Open.Click
        Dim tDialog As New OpenFileDialog
        Dim tResult As DialogResult
        tResult = tDialog.ShowDialog
        If tResult = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            LabelItem_File.Text = tDialog.FileName
            tData = IO.File.ReadAllText(LabelItem_File.Text)
            TextBoxX_Data.Text = tData
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub ButtonItem_Save_Click(ByVal sender As Object, _
                           ByVal e As System.EventArgs) Handles ButtonItem_Save.Click
        Dim MyAnswer As DialogResult = MessageBox.Show("Daten in Datei speichern?" & vbNewLine & vbNewLine & LabelItem_File.Text, ButtonItem_Save.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If MyAnswer = Windows.Forms.DialogResult.Yes Then
            IO.File.WriteAllText(LabelItem_File.Text, TextBoxX_Data.Text)


        End If
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As Object, _
                           ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Dim tDialog As New SaveFileDialog
        Dim tResult As DialogResult
        tResult = tDialog.ShowDialog
        If tResult = Windows.Forms.DialogResult.OK Then
            ' Later plain saves go to this new path.
            LabelItem_File.Text = tDialog.FileName
            IO.File.WriteAllText(LabelItem_File.Text, TextBoxX_Data.Text)
        End If
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As Object, _
                           ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Close()
    End Sub
End Class
