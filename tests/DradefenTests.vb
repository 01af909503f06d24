''' <summary>
''' Tests the DRADEFEN form's status bar, its start and stop buttons, which drive the shared integer
''' EdelweissFound, and its link, which launches a recording browser put first on PATH.
''' </summary>
Public Class DradefenTests
    <Fact>
    Public Sub StartFillsTheStatusBar()
        Using form As New DRADEFEN.DRADEFEN
            form.Show()
            Assert.StartsWith("Version ", form.ToolStripStatusLabel1.Text)
            Assert.Equal("Go Landevex", form.ToolStripStatusLabel2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CountsIntoEdelweissFoundWhileStartedAndHoldsAfterStop()
        Dim found = New beWISE.FunctionsClass().New_var_INTEGER("EdelweissFound")
        Using form As New DRADEFEN.DRADEFEN
            form.Show()
            ' The variable lives in a file that persists between runs, so the count is measured
            ' from this baseline.
            Dim before = found.Value
            form.StartCounting.PerformClick()
            ' Pumping runs the form's timers; counting happens only while they get messages.
            Pump(1000)
            form.StopCounting.PerformClick()
            Dim counted = found.Value
            Assert.InRange(counted - before, 1, 11)
            ' More pumping after Stop must leave the value unchanged.
            Pump(500)
            Assert.Equal(counted, found.Value)
        End Using
    End Sub

    <Fact>
    Public Sub LinkOpensTheAddressInTheBrowser()
        Dim folder = NewFolder()
        BrowserOnPath(folder)
        Using form As New DRADEFEN.DRADEFEN
            form.Show()
            form.ToolStripStatusLabel2.PerformClick()
            Assert.Equal({"IEXPLORE.EXE http://www.company.example"}, Recorded(folder, 1))
            Assert.True(form.ToolStripStatusLabel2.LinkVisited)
        End Using
    End Sub
End Class
