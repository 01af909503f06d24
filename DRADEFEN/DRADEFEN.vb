Imports beWISE

Public Class DRADEFEN
    Dim Create As Functions = New FunctionsClass
    ''' <summary>
    ''' Stays Nothing until the Load handler assigns it, and Increment_Tick reads it, so the timer
    ''' must not run before Load.
    ''' </summary>
    Dim MyCounter As var_INTEGER

    ''' <summary>
    ''' Fills the status bar first, then creates the named integer variable "EdelweissFound" through
    ''' the beWISE factory.
    ''' </summary>
    Private Sub DRADEFEN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Populating the Tool Strip.
        ' *****************************************
        PopulateToolStrip()

        ' Create a Counter - EdelweissFound.
        ' *****************************************
        MyCounter = Create.New_var_INTEGER("EdelweissFound")

    End Sub

    Private Sub StartCounting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartCounting.Click
        ' Starting the timer begins periodic ticks; its Interval is not set, so it keeps the Timer
        ' default of 100 ms, about 10 increments per second.
        Increment.Enabled = True
    End Sub

    Private Sub StopCounting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopCounting.Click
        Increment.Enabled = False
    End Sub

    Private Sub Increment_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Increment.Tick
        ' Reads and writes back through Value, adding 1 per tick: 3 seconds of running gives about
        ' 30.
        MyCounter.Value = MyCounter.Value + 1
    End Sub

#Region "CODE - TOOLSTRIP"
    Private Sub PopulateToolStrip()
        ToolStripStatusLabel1.Text = "Version " + My.Application.Info.Version.ToString + " "
        ToolStripStatusLabel3.Text = My.Application.Info.Copyright + " " + My.Application.Info.CompanyName + "   "
        ' Landevex Link
        ToolStripStatusLabel2.IsLink = True
        ToolStripStatusLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        ' The URL is kept in Tag so the click handler can read it back.
        ToolStripStatusLabel2.Tag = "http://www.company.example"
        ToolStripStatusLabel2.Text = "Go Landevex"
    End Sub
    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click
        ' The cast succeeds because ToolStripStatusLabel derives from ToolStripLabel.
        Dim link As System.Windows.Forms.ToolStripLabel = CType(sender, System.Windows.Forms.ToolStripLabel)
        System.Diagnostics.Process.Start("IEXPLORE.EXE", link.Tag.ToString())
        link.LinkVisited = True
    End Sub
#End Region
    
End Class
