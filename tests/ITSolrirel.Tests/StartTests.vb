Public Class StartTests
    <Fact>
    Public Sub StartLoadsGridsAndAsksTheController()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   Assert.Equal(20, f.dgvParameter.RowCount)
                   Assert.Equal("Regelintervall", f.dgvParameter.Rows(0).Cells(0).Value)
                   Assert.Equal("01 04", Left(f.lblHeader.Text, 5))
                   Assert.Contains("Controller found. Version: 0002.0011", f.txtStartup.Text)
                   Assert.Equal("Controller 1", f.indBMS1.Text)
               End Sub)
    End Sub
End Class
