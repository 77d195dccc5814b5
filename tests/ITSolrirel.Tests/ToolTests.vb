Imports System.Threading

Public Class ToolTests
    <Fact>
    Public Sub AsciiTableListsCountsAndCopies()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.btnAscii.PerformClick()
                   Dim a = IT_Solrirel.My.MyProject.Forms.frmAscii
                   ' The list has one item for each code from 0 to 255, so index 65 below is code
                   ' 65.
                   Assert.Equal(256, a.ListView1.Items.Count)
                   a.txtZeichen.Text = "AB"
                   a.btnConv.PerformClick()
                   ' Each character is listed as its code with a leading space, and the count
                   ' follows the list.
                   Assert.Equal({" 65", " 66"}, a.lstListe.Items.Cast(Of String).ToArray())
                   Assert.Equal("2", a.lblCount.Text)
                   a.txtZeichen.Text = ""
                   a.btnConv.PerformClick()
                   ' Empty text clears the list, and the count drops to 0.
                   Assert.Equal("0", a.lblCount.Text)
                   a.ListView1.Items(65).Selected = True
                   a.btnInsertASCIICode.PerformClick()
                   ' The copied text is the HTML numeric character reference for the selected
                   ' code.
                   Assert.Equal("&#65;", Clipboard.GetText())
                   a.btnBeenden.PerformClick()
                   Assert.False(a.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub LogbookWritesOneLinePerTick()
        Dim f = Ui.Main
        Dim started As Date = Now
        Ui.Run(Sub() f.btnLog.PerformClick())
        ' After 3.5 seconds the logbook should hold 2 to 4 lines, which allows one tick more or
        ' less at either end.
        Thread.Sleep(3500)
        Ui.Run(Sub() f.Close())
        ' Ui.Start made the test directory current, so the newest .LOG file there is the one just
        ' written, and closing the form first ends the logging.
        Dim log As String = Directory.GetFiles(".", "*.LOG").OrderBy(Function(p) File.GetLastWriteTime(p)).Last()
        Dim lines() As String = File.ReadAllLines(log)
        Assert.InRange(lines.Length, 2, 4)
        For Each line In lines
            ' Each line starts with a time stamp, which must fall between one second before the
            ' click and now.
            Assert.InRange(CDate(line.Split(";"c)(0)), started.AddSeconds(-1), Now)
            Assert.Contains(";Temp1 ", line)
        Next
    End Sub

    <Fact>
    Public Sub ClosingSavesPlaceSizeAndPort()
        Dim f = Ui.Main
        For Each k In {"Left", "Top", "Width", "Height", "Portname"}
            ' Blanking the keys first means the values checked below can only come from this
            ' Close.
            SaveSetting("IT-Cooling", "Startup", k, "")
        Next
        Ui.Run(Sub()
                   f.SetBounds(0, 0, 1114, 796)
                   f.Close()
                   Assert.False(f.Comm1.IsOpen)
               End Sub)
        Assert.Equal({"0", "0", "1114", "796", Ui.Port},
                     {"Left", "Top", "Width", "Height", "Portname"}.Select(Function(k) GetSetting("IT-Cooling", "Startup", k)).ToArray())
    End Sub

    <Fact>
    Public Sub InfoShowsTheAboutBox()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.btnInfo.PerformClick()
                   Dim about = IT_Solrirel.My.MyProject.Forms.frmAbout
                   Assert.True(about.Visible)
                   Assert.Equal(IT_Solrirel.gVersion, about.lblVersion.Text)
                   about.btnOK.PerformClick()
                   Assert.False(about.Visible)
               End Sub)
        Assert.True(Ui.WaitFor(Function() File.Exists(Ui.Opened) AndAlso File.ReadAllText(Ui.Opened).Contains("Kurzanleitung.pdf"), 5))
    End Sub

    <Fact>
    Public Sub StatusBarShowsClockAndRunningTime()
        Dim f = Ui.Main
        Ui.Run(Sub() f.sblZeit.Text = "")
        Assert.True(Ui.WaitFor(Function() f.sblZeit.Text <> "", 3))
        Ui.Run(Sub()
                   ' The clock must lie between three seconds behind and one second ahead of the
                   ' test's own time.
                   Assert.InRange((TimeSpan.Parse(f.sblZeit.Text) - Now.TimeOfDay).TotalSeconds, -3, 1)
                   Assert.Matches("^\d\d:\d\d:\d\d$", f.sblDauer.Text)
               End Sub)
    End Sub
End Class
