' Each job of Form1, run through its own controls; its dialogs are answered as a user answers them.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new Form1Tests for each test, so every test starts from a fresh Form1 and no
    ''' state carries over between tests.
    ''' </summary>
    Private ReadOnly tForm As New Form1

    Public Sub New()
        ' The form must be shown before any test, so that its controls exist and clicks on them
        ' raise their handlers.
        tForm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the form here also covers the test that has already closed it.
        tForm.Dispose()
    End Sub

    ' Runs tAction on the next dialog once it shows; the dialog's own message loop starts the timer.
    Private Sub Answer(ByVal tAction As Action(Of Form))
        ' The Windows Forms timer ticks on the UI thread, so its Tick handler runs inside the
        ' message loop of the modal dialog the next click opens. Answer must therefore be called
        ' before that click, which does not return until the dialog closes.
        Dim tTimer As New Timer With {.Interval = 100}
        AddHandler tTimer.Tick, Sub()
                                    Dim tDialog = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f IsNot tForm)
                                    ' Until the dialog opens, each tick finds only the main form
                                    ' and waits for the next tick.
                                    If tDialog Is Nothing Then Return
                                    ' The timer is stopped before the action runs, since pressing
                                    ' a button may close the dialog and let later code run while
                                    ' the timer could tick again.
                                    tTimer.Stop()
                                    tAction(tDialog)
                                End Sub
        tTimer.Start()
    End Sub

    Private Sub ChooseFile(ByVal tPath As String)
        Answer(Sub(tDialog)
                   ' Fills the first combo box whose text can be typed into with the path, then
                   ' accepts the dialog as the Enter key would.
                   AllControls(tDialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = tPath
                   tDialog.AcceptButton.PerformClick()
               End Sub)
    End Sub

    Private Sub Press(ByVal tText As String)
        Answer(Sub(tDialog) AllControls(tDialog).OfType(Of Button)().First(Function(b) b.Text = tText).PerformClick())
    End Sub

    ''' <summary>
    ''' Walks the whole control tree depth first, so controls nested inside panels are found too.
    ''' </summary>
    Private Shared Iterator Function AllControls(ByVal tParent As Control) As IEnumerable(Of Control)
        For Each tChild As Control In tParent.Controls
            Yield tChild
            For Each tInner In AllControls(tChild)
                Yield tInner
            Next
        Next
    End Function

    Private Function OpenFile(ByVal tText As String) As String
        ' GetTempFileName creates an empty file, and the text written to it is what Open should
        ' load.
        Dim tPath As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(tPath, tText)
        ' The answer is queued before the click, because the click blocks while the dialog is
        ' open.
        ChooseFile(tPath)
        tForm.ButtonItem_Open.PerformClick()
        Return tPath
    End Function

    <Fact>
    Public Sub Start_ShowsTheMainWindow()
        Assert.Equal("Field_Remover_Win", tForm.Text)
        Assert.Equal(4, tForm.ButtonItem2.SubItems.Count)
        Assert.True(tForm.CheckBoxX_Single.Checked)
        Assert.Equal("File", tForm.LabelItem_File.Text)
    End Sub

    <Fact>
    Public Sub Remove_Single_RemovesTheFirstSpanOnly()
        tForm.TextBoxX_Data.Text = "a<Notiz>1</Notiz>b<Notiz>2</Notiz>c"
        tForm.ButtonX1.PerformClick()
        Assert.Equal("ab<Notiz>2</Notiz>c", tForm.TextBoxX_Data.Text)
    End Sub

    <Fact>
    Public Sub Remove_All_RemovesEverySpan()
        tForm.TextBoxX_Data.Text = "a<Notiz>1</Notiz>b<Notiz>2</Notiz>c"
        tForm.CheckBoxX_All.Checked = True
        tForm.ButtonX1.PerformClick()
        Assert.False(tForm.CheckBoxX_Single.Checked)
        Assert.Equal("abc", tForm.TextBoxX_Data.Text)
        ' With both markers empty, the test expects the text to stay unchanged.
        tForm.TextBoxX2.Text = ""
        tForm.TextBoxX3.Text = ""
        tForm.ButtonX1.PerformClick()
        Assert.Equal("abc", tForm.TextBoxX_Data.Text)
    End Sub

    <Fact>
    Public Sub Remove_MissingMarker_ChangesNothing()
        tForm.TextBoxX_Data.Text = "a<Notiz>1</Notiz>b"
        tForm.TextBoxX2.Text = "<Fehlt>"
        tForm.ButtonX1.PerformClick()
        Assert.Equal("a<Notiz>1</Notiz>b", tForm.TextBoxX_Data.Text)
        tForm.TextBoxX_Data.Text = "<Fehlt>abc"
        tForm.ButtonX1.PerformClick()
        Assert.Equal("<Fehlt>abc", tForm.TextBoxX_Data.Text)
    End Sub

    <Fact>
    Public Sub Remove_EndMarkerBeforeThePair_RemovesThePair()
        ' The end marker before the start marker is expected to be kept, and only the pair after
        ' it is removed.
        tForm.TextBoxX_Data.Text = "</Notiz>a<Notiz>1</Notiz>b"
        tForm.ButtonX1.PerformClick()
        Assert.Equal("</Notiz>ab", tForm.TextBoxX_Data.Text)
    End Sub

    <Fact>
    Public Sub Open_FillsTheDataAndShowsThePath()
        Dim tPath As String = OpenFile("Text")
        Assert.Equal("Text", tForm.TextBoxX_Data.Text)
        Assert.Equal(tPath, tForm.LabelItem_File.Text)
    End Sub

    <Fact>
    Public Sub Save_WritesOnYesOnly()
        Dim tPath As String = OpenFile("alt")
        tForm.TextBoxX_Data.Text = "neu"
        ' Save asks for confirmation first, so each answer is queued before its click.
        Press("No")
        tForm.ButtonItem_Save.PerformClick()
        Assert.Equal("alt", IO.File.ReadAllText(tPath))
        Press("Yes")
        tForm.ButtonItem_Save.PerformClick()
        Assert.Equal("neu", IO.File.ReadAllText(tPath))
    End Sub

    <Fact>
    Public Sub SaveAs_WritesTheNewPathAndSaveGoesThere()
        ' A new GUID name gives a path that does not exist yet, so Save As has to create the file.
        Dim tPath As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        tForm.TextBoxX_Data.Text = "eins"
        ChooseFile(tPath)
        tForm.ButtonItem1.PerformClick()
        Assert.Equal("eins", IO.File.ReadAllText(tPath))
        Assert.Equal(tPath, tForm.LabelItem_File.Text)
        tForm.TextBoxX_Data.Text = "zwei"
        Press("Yes")
        tForm.ButtonItem_Save.PerformClick()
        Assert.Equal("zwei", IO.File.ReadAllText(tPath))
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheWindow()
        tForm.ButtonItem3.PerformClick()
        Assert.True(tForm.IsDisposed)
    End Sub
End Class
