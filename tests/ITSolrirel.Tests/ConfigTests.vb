''' <summary>
''' Drives the configuration tab of the shared main form through its buttons and checks the
''' parameter grid in three cases: factory settings, saving a parameter file and reading it back,
''' and refusing a file with no data lines. Grid access happens only inside Ui.Run. Ui.DialogFile
''' names the file each file test works on.
''' </summary>
Public Class ConfigTests
    <Fact>
    Public Sub WerkseinstellungFillsTheGridAndSetsTheFanPanels()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabConfig
                   ' Row 0 starts at 4 so the check below shows that the factory setting replaced
                   ' it with 1.
                   f.dgvParameter.Rows(0).Cells(1).Value = "4"
                   f.SetMonitorData()
                   f.btnWerkseinstellung.PerformClick()
                   Assert.Equal("Übertemperatur", f.dgvParameter.Rows(2).Cells(0).Value)
                   Assert.Equal("Parameter 20", f.dgvParameter.Rows(19).Cells(0).Value)
                   Assert.Equal("1", f.dgvParameter.Rows(0).Cells(1).Value)
                   ' Visible reads False for controls on a tab page that is not shown, so the
                   ' monitor tab is selected before the fan panels are checked.
                   f.Tab.SelectedTab = f.tabMon
                   Assert.True(f.pnlLuft1.Visible)
                   Assert.False(f.pnlLuft2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ParameterFileIsSavedAndReadBack()
        Dim f = Ui.Main
        Ui.DialogFile = Path.Combine(Path.GetTempPath(), "itc-test.PAR")
        ' Deleting first makes sure the read below can only find what this save wrote.
        File.Delete(Ui.DialogFile)
        ' Each of the 20 rows becomes its three cells joined by ";", so both snapshots compare as
        ' string arrays, and the empty value of row 5 becomes an empty field.
        Dim rows As Func(Of String()) = Function() Enumerable.Range(0, 20).Select(
            Function(i) String.Join(";", Enumerable.Range(0, 3).Select(Function(c) f.dgvParameter.Rows(i).Cells(c).Value))).ToArray()
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabConfig
                   For i As Integer = 0 To 19
                       f.dgvParameter.Rows(i).SetValues("P" & i, CStr(i), i & " [s]")
                   Next
                   ' a row with text but no value is saved with an empty value field
                   f.dgvParameter.Rows(5).Cells(1).Value = Nothing
                   Dim saved() As String = rows()
                   f.btnParamdateiSpeichern.PerformClick()
                   For i As Integer = 0 To 19
                       ' The rows are blanked so that only reading the file can bring the saved
                       ' values back.
                       f.dgvParameter.Rows(i).SetValues("", "0", "")
                   Next
                   f.btnParamdateiLesen.PerformClick()
                   Assert.Equal(saved, rows())
               End Sub)
    End Sub

    <Fact>
    Public Sub AFileWithoutDataLinesIsRefused()
        Dim f = Ui.Main
        Ui.DialogFile = Path.Combine(Path.GetTempPath(), "itc-empty.PAR")
        ' The only line starts with an apostrophe, so the file holds no data line.
        File.WriteAllText(Ui.DialogFile, "' nur ein Kommentar" & vbCrLf)
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabConfig
                   ' A value set before the refused read must still be there after it.
                   f.dgvParameter.Rows(5).Cells(1).Value = "7"
               End Sub)
        ' Ui.Shown runs the click and gives the texts of the messages shown during it.
        Assert.Contains("Datei ist leer", Ui.Shown(Sub() f.btnParamdateiLesen.PerformClick()))
        Ui.Run(Sub() Assert.Equal("7", f.dgvParameter.Rows(5).Cells(1).Value))
    End Sub
End Class
