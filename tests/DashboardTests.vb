' Tests the dashboard form with shell scripts that log each launch instead of real programs. The
' constructor points ProgramFiles at a fresh folder, Recorder plants scripts at the paths the form
' is expected to start, and Recorded reads back the sorted log lines they append. One test loads
' the form with the default product info and checks which buttons are enabled and which have tool
' tips. The other swaps in PaidInfo by reflection, clicks every button, and compares the log to
' the expected launches. Answer must be queued before any click that opens a modal box, because
' that click blocks until a button on the box is pressed.
Imports System.Reflection

Public Class DashboardTests
    ReadOnly root As String = NewFolder()

    Public Sub New()
        ' xUnit builds a new instance for each test, so each test runs under its own empty root;
        ' the help path asserted below shows that the form builds its paths from this variable.
        Environment.SetEnvironmentVariable("ProgramFiles", root)
    End Sub

    ''' <summary>
    ''' Reports product id 4, where the default info reports 1; under it the second test expects
    ''' every sample button to be enabled.
    ''' </summary>
    Private Class PaidInfo
        Implements beWISE.Info

        Public Function beWISE_ProductId() As Integer Implements beWISE.Info.beWISE_ProductId
            Return 4
        End Function

        Public Function beWISE_ProductName() As String Implements beWISE.Info.beWISE_ProductName
            Return "PAID"
        End Function

        Public Function beWISE_Version() As String Implements beWISE.Info.beWISE_Version
            Return "9"
        End Function
    End Class

    ''' <summary>Clicks the button named text on the first open form that has one, once the message loop runs.</summary>
    Private Shared Sub Answer(ByVal text As String)
        ' A forms timer ticks only while a message loop runs, so it can fire inside the modal
        ' box's own loop after the blocking click has started.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       ' Mnemonic ampersands are stripped, so a caption of "&No"
                                       ' matches "No". The timer is disposed before the click, so
                                       ' one call answers one box only.
                                       For Each button In box.Controls.OfType(Of Button)().Where(Function(b) b.Text.Replace("&", "") = text)
                                           timer.Dispose()
                                           button.PerformClick()
                                           Return
                                       Next
                                   Next
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub LoadUnderTheUnpaidStandInGatesButtonsByEditionAndToolFiles()
        ' Only these two tool files exist, which matches the assertion below: Tool1 and Tool2 are
        ' enabled and Tool3 to Tool6 are not.
        Recorder(root, "Landevex/Tools/EasyView/EasyView/bin/Release/EasyView.exe")
        Recorder(root, "Landevex/Tools/bin/EasyList.exe")
        Using form As New Dashboard.Form1
            form.Show()
            Dim info As New beWISE.InfoClass
            Assert.Equal("beWISE " & info.beWISE_ProductName() & " " & info.beWISE_Version(), form.Info1.Text)
            Assert.StartsWith("Version ", form.ToolStripStatusLabel1.Text)
            Assert.Equal(root & "\Landevex\Docu\beWISEToolsManual.chm", form.HelpProvider1.HelpNamespace)
            Assert.Equal({True, True, False, False, False, False}, {form.Tool1, form.Tool2, form.Tool3, form.Tool4, form.Tool5, form.Tool6}.Select(Function(b) b.Enabled))
            Assert.Equal({True, True, False, False}, {form.Sample1, form.Sample2, form.Sample3, form.Sample4}.Select(Function(b) b.Enabled))
            For Each button In {form.Sample1, form.Sample2, form.Sample3, form.Sample4, form.Tool1, form.Tool2, form.Tool3, form.Tool4, form.Tool5, form.Tool6, form.tool7, form.System1, form.System3, form.System4}
                Assert.NotEmpty(form.ToolTip1.GetToolTip(button))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UnderAPaidEditionEveryButtonStartsItsFile()
        ' Four samples times two programs gives eight paths, for example
        ' VB.NET.Samples/Counting/KARL/bin/Release/KARL.exe.
        Dim samples = {"Counting", "Discussing", "Listening", "Messaging"}.SelectMany(Function(s) {"DRADEFEN", "KARL"}.Select(Function(p) "VB.NET.Samples/" & s & "/" & p & "/bin/Release/" & p & ".exe"))
        Dim started = {"Docu/beWISEProgGuide.chm", "Docu/beWISEToolsManual.chm", "beWISEreg.exe", "beWISEstop.exe",
                       "Tools/EasyView/EasyView/bin/Release/EasyView.exe", "Tools/bin/EasyList.exe", "Tools/bin/EasyLogger.exe",
                       "Tools/bin/DeclareLive.exe", "Tools/bin/EasyPipe.exe", "Tools/NodeManager/NodeManager/bin/Release/NodeManager.exe"}.Concat(samples).ToArray()
        ' EasyView stands in both places: only the first may start.
        For Each name In started.Concat({"Tools/bin/EasyView.exe"})
            Recorder(root, "Landevex/" & name)
        Next
        BrowserOnPath(root)
        Using form As New Dashboard.Form1
            ' Set before Show, so the load that follows reads product id 4.
            GetType(Dashboard.Form1).GetField("beWiseInfo", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, New PaidInfo)
            form.Show()
            Assert.True(form.Sample3.Enabled AndAlso form.Sample4.Enabled)
            For Each button In {form.Sample1, form.Sample2, form.Sample3, form.Sample4, form.Tool1, form.Tool2, form.Tool3, form.Tool4, form.Tool5, form.Tool6, form.tool7, form.System1, form.System3}
                button.PerformClick()
            Next
            ' This No answer must start nothing, because the expected list holds each file exactly
            ' once.
            Answer("No")
            form.System4.PerformClick()
            Answer("Yes")
            form.System4.PerformClick()
            form.ToolStripStatusLabel2.PerformClick()
            ' Each script logs its name, a space and its arguments, so a launch without arguments
            ' ends in a space. The expected lines are sorted ordinally to match Recorded, giving
            ' 18 plus 1, or 19, lines.
            Dim expected = started.Select(Function(f) "Landevex/" & f & If(f = "beWISEreg.exe", " REGISTER", " ")).
                Concat({"IEXPLORE.EXE http://www.landevex.example"}).OrderBy(Function(l) l, StringComparer.Ordinal)
            ' Recorded also waits briefly for extra lines, so a second EasyView launch would break
            ' the equality.
            Assert.Equal(expected, Recorded(root, expected.Count()))
            Assert.True(form.ToolStripStatusLabel2.LinkVisited)
        End Using
    End Sub
End Class
