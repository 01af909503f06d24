Imports beWISE
''' <summary>
''' Main launcher window. On load it reads the edition and version from the Info object and enables
''' buttons by edition and by which tool executables exist under the install root. Each button click
''' then starts an external program or help file from that root.
''' </summary>
Public Class Form1

    'Parameter for beWISE Create class
    Dim Create As beWISE.Functions = New beWISE.FunctionsClass
    ''' <summary>
    ''' Supplies the product id, product name and version that beWise_init and text_init read.
    ''' </summary>
    Dim beWiseInfo As beWISE.Info = New beWISE.InfoClass

    Public ShowBlinker As Boolean = False

    Dim MybeWiseCurrent As Integer

    ''' <summary>
    ''' Install root for every launched path. It stays Nothing until Form1_Load sets it, so ToolExe
    ''' and the click handlers rely on Load having run first.
    ''' </summary>
    Dim MyPrograms As String

    ''' <summary>
    ''' ToolExe uses each of these names both as a folder name and as the executable name.
    ''' </summary>
    Const cEasyView As String = "EasyView"
    Const cEasyList As String = "EasyList"
    Const cEasyLogger As String = "EasyLogger"
    Const cDeclareLive As String = "DeclareLive"
    Const cEasyPipe As String = "EasyPipe"
    Const cNodeManager As String = "NodeManager"

    ''' <summary>
    ''' Order matters: MyPrograms must be set before SetButton calls ToolExe. Because SetButton
    ''' assigns Enabled outright and runs after beWise_init, its file check sets the final state of
    ''' Tool1 to Tool6.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Set the location of All beWise help files
        MyPrograms = Environ("ProgramFiles") & "\Landevex"

        ' Environ returns an empty string for an unset variable, which leaves the root as just a
        ' backslash plus the folder name. With the designer's keyword "Dashboard" and KeywordIndex
        ' navigator, F1 on the form opens this manual at that keyword.
        HelpProvider1.HelpNamespace = MyPrograms + "\Docu\beWISEToolsManual.chm"

        beWise_init()
        text_init()
        Timer1.Enabled = True
        SetButton(Tool1, cEasyView)
        SetButton(Tool2, cEasyList)
        SetButton(Tool3, cEasyLogger)
        SetButton(Tool4, cDeclareLive)
        SetButton(Tool5, cEasyPipe)
        SetButton(Tool6, cNodeManager)

    End Sub

    ''' <summary>
    ''' Returns the full path of a tool's executable, or an empty string if neither location exists.
    ''' For "EasyView" it tries the root plus \Tools\EasyView\EasyView\bin\Release\EasyView.exe
    ''' first, then \Tools\bin\EasyView.exe.
    ''' </summary>
    Private Function ToolExe(ByVal mTool As String) As String
        Dim mAppl As String

        mAppl = MyPrograms & "\Tools\" & mTool & "\" & mTool & "\bin\Release\" & mTool & ".exe"
        If My.Computer.FileSystem.FileExists(mAppl) = False Then
            mAppl = MyPrograms & "\Tools\bin\" & mTool & ".exe"
            If My.Computer.FileSystem.FileExists(mAppl) = False Then
                mAppl = ""
            End If
        End If
        Return mAppl
    End Function

    Private Sub SetButton(ByVal myButton As System.Windows.Forms.Button, ByVal myFile As String)
        If ToolExe(myFile) = "" Then
            myButton.Enabled = False
        Else
            myButton.Enabled = True
        End If
    End Sub

    Private Sub SetToolTip()
        ToolTip1.SetToolTip(Sample1, "Starts DRADEFEN and KARL of the example ""Counting""")
        ToolTip1.SetToolTip(Sample2, "Starts DRADEFEN and KARL of the example ""Discussing""")
        ToolTip1.SetToolTip(Sample3, "Starts KARL and DRADEFEN of the example ""Listening""")
        ToolTip1.SetToolTip(Sample4, "Starts DRADEFEN and KARL of the example ""Messaging""")
        ToolTip1.SetToolTip(Tool1, "Starts the tool " & cEasyView)
        ToolTip1.SetToolTip(Tool2, "Starts the tool " & cEasyList)
        ToolTip1.SetToolTip(Tool3, "Starts the tool " & cEasyLogger)
        ToolTip1.SetToolTip(Tool4, "Starts the tool " & cDeclareLive)
        ToolTip1.SetToolTip(Tool5, "Starts the tool " & cEasyPipe)
        ToolTip1.SetToolTip(Tool6, "Starts the tool " & cNodeManager)
        ToolTip1.SetToolTip(tool7, "Opens the tools manual beWISEToolsManual.chm")
        ToolTip1.SetToolTip(System1, "Opens the programming guide beWISEProgGuide.chm")
        ToolTip1.SetToolTip(System3, "Starts beWISEreg.exe to register beWISE")
        ToolTip1.SetToolTip(System4, "Starts beWISEstop.exe to stop all beWISE programs and unload all beWISE DLLs")
    End Sub

    Private Sub text_init()
        Me.Text = "beWISE - Dashboard"
        ' Replaces the designer's placeholder text with the product name and version from the Info
        ' object.
        Info1.Text = "beWISE " + beWiseInfo.beWISE_ProductName() + " " + beWiseInfo.beWISE_Version()
        ' Shows this launcher's own assembly version, not the product version shown in Info1.
        ToolStripStatusLabel1.Text = "Version " & My.Application.Info.Version.ToString & " "
        ToolStripStatusLabel3.Text = My.Application.Info.Copyright & " " & My.Application.Info.CompanyName & "   "
        ToolStripStatusLabel2.IsLink = True
        ToolStripStatusLabel2.LinkBehavior = LinkBehavior.AlwaysUnderline
        ToolStripStatusLabel2.Tag = "http://www.landevex.example"
        ToolStripStatusLabel2.Text = "Go Landevex"

        SetToolTip()
    End Sub

    Private Sub beWise_init()
        Dim id As Integer
        'Information on official beWISE Version
        id = beWiseInfo.beWISE_ProductId()
        ' The thresholds are cumulative: id 3 disables only Tool6, while id 1 disables Tool2 to
        ' Tool6 plus Sample3 and Sample4. Tool1, Sample1 and Sample2 are never disabled here.
        If id < 4 Then
            Tool6.Enabled = False
        End If
        If id < 3 Then
            Tool5.Enabled = False
            Tool4.Enabled = False
            Sample4.Enabled = False
        End If

        If id < 2 Then
            Tool3.Enabled = False
            Tool2.Enabled = False
            Sample3.Enabled = False
        End If

    End Sub

    Private Sub toolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click
        Dim ss As ToolStripLabel = DirectCast(sender, ToolStripLabel)

        ' Tag holds the address set in text_init. LinkVisited is set only if Process.Start returns
        ' without throwing.
        System.Diagnostics.Process.Start("IEXPLORE.EXE", ss.Tag.ToString)
        ss.LinkVisited = True
    End Sub

    Private Sub System4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles System4.Click
        ' Nothing is started unless the user answers Yes.
        If MsgBox("This will stop all beWISE programs (including THIS program) and unload all beWISE DLLs. Do you want to continue?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start(MyPrograms + "\beWISEstop.exe", "")
        End If

    End Sub

    Private Sub System3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles System3.Click
        System.Diagnostics.Process.Start(MyPrograms + "\beWISEreg.exe", "REGISTER")
    End Sub

    Private Sub System1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles System1.Click
        System.Diagnostics.Process.Start(MyPrograms + "\Docu\beWISEProgGuide.chm", "")
    End Sub

    Private Sub Sample1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample1.Click
        ' Each sample starts two programs one after another without waiting, so both run side by
        ' side.
        System.Diagnostics.Process.Start(MyPrograms + "\VB.NET.Samples\Counting\DRADEFEN\bin\Release\DRADEFEN.exe", "")
        System.Diagnostics.Process.Start(MyPrograms + "\VB.NET.Samples\Counting\KARL\bin\Release\KARL.exe", "")
    End Sub

    Private Sub Sample2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample2.Click
        System.Diagnostics.Process.Start(MyPrograms + "\VB.NET.Samples\Discussing\DRADEFEN\bin\Release\DRADEFEN.exe", "")
        System.Diagnostics.Process.Start(MyPrograms + "\VB.NET.Samples\Discussing\KARL\bin\Release\KARL.exe", "")
    End Sub

    Private Sub Sample3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample3.Click
        System.Diagnostics.Process.Start(MyPrograms + "\VB.NET.Samples\Listening\KARL\bin\Release\KARL.exe", "")
        System.Diagnostics.Process.Start(MyPrograms + "\VB.NET.Samples\Listening\DRADEFEN\bin\Release\DRADEFEN.exe", "")
    End Sub

    Private Sub Sample4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample4.Click
        System.Diagnostics.Process.Start(MyPrograms + "\VB.NET.Samples\Messaging\DRADEFEN\bin\Release\DRADEFEN.exe", "")
        System.Diagnostics.Process.Start(MyPrograms + "\VB.NET.Samples\Messaging\KARL\bin\Release\KARL.exe", "")
    End Sub

    Private Sub Tool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool1.Click
        ' The path is resolved again at click time, so it follows whichever of the two locations
        ' exists now.
        System.Diagnostics.Process.Start(ToolExe(cEasyView), "")
    End Sub

    Private Sub Tool2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool2.Click
        System.Diagnostics.Process.Start(ToolExe(cEasyList), "")
    End Sub

    Private Sub Tool3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool3.Click
        System.Diagnostics.Process.Start(ToolExe(cEasyLogger), "")
    End Sub

    Private Sub Tool4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool4.Click
        System.Diagnostics.Process.Start(ToolExe(cDeclareLive), "")
    End Sub

    Private Sub Tool5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool5.Click
        System.Diagnostics.Process.Start(ToolExe(cEasyPipe), "")
    End Sub

    Private Sub Tool6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool6.Click
        System.Diagnostics.Process.Start(ToolExe(cNodeManager), "")
    End Sub

    Private Sub tool7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool7.Click
        ' Opens the same manual that HelpProvider1 uses. Process.Start uses shell execute here, so
        ' the file's association decides the viewer.
        System.Diagnostics.Process.Start(MyPrograms + "\Docu\beWISEToolsManual.chm", "")
    End Sub
End Class
