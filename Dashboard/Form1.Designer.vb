<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Info1 = New System.Windows.Forms.Label()
        Me.Sample1 = New System.Windows.Forms.Button()
        Me.Sample2 = New System.Windows.Forms.Button()
        Me.Sample3 = New System.Windows.Forms.Button()
        Me.Sample4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Tool6 = New System.Windows.Forms.Button()
        Me.Tool5 = New System.Windows.Forms.Button()
        Me.Tool4 = New System.Windows.Forms.Button()
        Me.Tool3 = New System.Windows.Forms.Button()
        Me.Tool2 = New System.Windows.Forms.Button()
        Me.Tool1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.System4 = New System.Windows.Forms.Button()
        Me.System3 = New System.Windows.Forms.Button()
        Me.System2 = New System.Windows.Forms.Button()
        Me.System1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tool7 = New System.Windows.Forms.Button()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 416)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(606, 22)
        Me.StatusStrip1.TabIndex = 37
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(132, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(132, 17)
        Me.ToolStripStatusLabel4.Text = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Visible = False
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(174, 17)
        Me.ToolStripStatusLabel5.Spring = True
        Me.ToolStripStatusLabel5.ToolTipText = "Indicator will go ON/OFF every time values are refreshed"
        Me.ToolStripStatusLabel5.Visible = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.IsLink = True
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(348, 17)
        Me.ToolStripStatusLabel2.Spring = True
        Me.ToolStripStatusLabel2.Text = "Go Landevex"
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(37, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Product Version:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'Info1
        '
        Me.Info1.AutoSize = True
        Me.Info1.BackColor = System.Drawing.Color.Transparent
        Me.Info1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Info1.Location = New System.Drawing.Point(158, 25)
        Me.Info1.Name = "Info1"
        Me.Info1.Size = New System.Drawing.Size(151, 13)
        Me.Info1.TabIndex = 46
        Me.Info1.Text = "beWISE PROFESSIONAL"
        Me.Info1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Sample1
        '
        Me.Sample1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample1.Location = New System.Drawing.Point(12, 18)
        Me.Sample1.Name = "Sample1"
        Me.Sample1.Size = New System.Drawing.Size(129, 23)
        Me.Sample1.TabIndex = 48
        Me.Sample1.Text = """Counting"""
        Me.Sample1.UseVisualStyleBackColor = True
        '
        'Sample2
        '
        Me.Sample2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample2.Location = New System.Drawing.Point(12, 47)
        Me.Sample2.Name = "Sample2"
        Me.Sample2.Size = New System.Drawing.Size(129, 23)
        Me.Sample2.TabIndex = 49
        Me.Sample2.Text = """Discussing"""
        Me.Sample2.UseVisualStyleBackColor = True
        '
        'Sample3
        '
        Me.Sample3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample3.Location = New System.Drawing.Point(12, 76)
        Me.Sample3.Name = "Sample3"
        Me.Sample3.Size = New System.Drawing.Size(129, 23)
        Me.Sample3.TabIndex = 50
        Me.Sample3.Text = """Listening"""
        Me.Sample3.UseVisualStyleBackColor = True
        '
        'Sample4
        '
        Me.Sample4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample4.Location = New System.Drawing.Point(12, 105)
        Me.Sample4.Name = "Sample4"
        Me.Sample4.Size = New System.Drawing.Size(129, 23)
        Me.Sample4.TabIndex = 51
        Me.Sample4.Text = """Messaging"""
        Me.Sample4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(30, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 16)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Start Example Programs"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Sample4)
        Me.Panel1.Controls.Add(Me.Sample3)
        Me.Panel1.Controls.Add(Me.Sample2)
        Me.Panel1.Controls.Add(Me.Sample1)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(27, 106)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(161, 152)
        Me.Panel1.TabIndex = 55
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.tool7)
        Me.Panel2.Controls.Add(Me.Tool6)
        Me.Panel2.Controls.Add(Me.Tool5)
        Me.Panel2.Controls.Add(Me.Tool4)
        Me.Panel2.Controls.Add(Me.Tool3)
        Me.Panel2.Controls.Add(Me.Tool2)
        Me.Panel2.Controls.Add(Me.Tool1)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(214, 106)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(161, 242)
        Me.Panel2.TabIndex = 57
        '
        'Tool6
        '
        Me.Tool6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tool6.Location = New System.Drawing.Point(12, 163)
        Me.Tool6.Name = "Tool6"
        Me.Tool6.Size = New System.Drawing.Size(129, 23)
        Me.Tool6.TabIndex = 53
        Me.Tool6.Text = "NodeManager"
        Me.Tool6.UseVisualStyleBackColor = True
        '
        'Tool5
        '
        Me.Tool5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tool5.Location = New System.Drawing.Point(12, 134)
        Me.Tool5.Name = "Tool5"
        Me.Tool5.Size = New System.Drawing.Size(129, 23)
        Me.Tool5.TabIndex = 52
        Me.Tool5.Text = "EasyPipe"
        Me.Tool5.UseVisualStyleBackColor = True
        '
        'Tool4
        '
        Me.Tool4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tool4.Location = New System.Drawing.Point(12, 105)
        Me.Tool4.Name = "Tool4"
        Me.Tool4.Size = New System.Drawing.Size(129, 23)
        Me.Tool4.TabIndex = 51
        Me.Tool4.Text = "DeclareLive"
        Me.Tool4.UseVisualStyleBackColor = True
        '
        'Tool3
        '
        Me.Tool3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tool3.Location = New System.Drawing.Point(12, 76)
        Me.Tool3.Name = "Tool3"
        Me.Tool3.Size = New System.Drawing.Size(129, 23)
        Me.Tool3.TabIndex = 50
        Me.Tool3.Text = "EasyLogger"
        Me.Tool3.UseVisualStyleBackColor = True
        '
        'Tool2
        '
        Me.Tool2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tool2.Location = New System.Drawing.Point(12, 47)
        Me.Tool2.Name = "Tool2"
        Me.Tool2.Size = New System.Drawing.Size(129, 23)
        Me.Tool2.TabIndex = 49
        Me.Tool2.Text = "EasyList"
        Me.Tool2.UseVisualStyleBackColor = True
        '
        'Tool1
        '
        Me.Tool1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tool1.Location = New System.Drawing.Point(12, 18)
        Me.Tool1.Name = "Tool1"
        Me.Tool1.Size = New System.Drawing.Size(129, 23)
        Me.Tool1.TabIndex = 48
        Me.Tool1.Text = "EasyView"
        Me.Tool1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(217, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 16)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "Start TOOLS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.System4)
        Me.Panel3.Controls.Add(Me.System3)
        Me.Panel3.Controls.Add(Me.System2)
        Me.Panel3.Controls.Add(Me.System1)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(404, 106)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(161, 152)
        Me.Panel3.TabIndex = 59
        '
        'System4
        '
        Me.System4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.System4.Location = New System.Drawing.Point(12, 105)
        Me.System4.Name = "System4"
        Me.System4.Size = New System.Drawing.Size(129, 23)
        Me.System4.TabIndex = 51
        Me.System4.Text = "UNLOAD beWISE"
        Me.System4.UseVisualStyleBackColor = True
        '
        'System3
        '
        Me.System3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.System3.Location = New System.Drawing.Point(12, 76)
        Me.System3.Name = "System3"
        Me.System3.Size = New System.Drawing.Size(129, 23)
        Me.System3.TabIndex = 50
        Me.System3.Text = "Register beWISE"
        Me.System3.UseVisualStyleBackColor = True
        '
        'System2
        '
        Me.System2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.System2.Location = New System.Drawing.Point(12, 47)
        Me.System2.Name = "System2"
        Me.System2.Size = New System.Drawing.Size(129, 23)
        Me.System2.TabIndex = 49
        Me.System2.Text = "Documentation"
        Me.System2.UseVisualStyleBackColor = True
        Me.System2.Visible = False
        '
        'System1
        '
        Me.System1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.System1.Location = New System.Drawing.Point(12, 18)
        Me.System1.Name = "System1"
        Me.System1.Size = New System.Drawing.Size(129, 23)
        Me.System1.TabIndex = 48
        Me.System1.Text = "beWISE HELP"
        Me.System1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(407, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(158, 16)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "SYSTEM Functions"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tool7
        '
        Me.tool7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tool7.Location = New System.Drawing.Point(12, 208)
        Me.tool7.Name = "tool7"
        Me.tool7.Size = New System.Drawing.Size(129, 23)
        Me.tool7.TabIndex = 54
        Me.tool7.Text = "Tools Help"
        Me.tool7.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(606, 438)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Info1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider1.SetHelpKeyword(Me, "Dashboard")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "beWise - Dashboard"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Info1 As System.Windows.Forms.Label
    Friend WithEvents Sample1 As System.Windows.Forms.Button
    Friend WithEvents Sample2 As System.Windows.Forms.Button
    Friend WithEvents Sample3 As System.Windows.Forms.Button
    Friend WithEvents Sample4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Tool4 As System.Windows.Forms.Button
    Friend WithEvents Tool3 As System.Windows.Forms.Button
    Friend WithEvents Tool2 As System.Windows.Forms.Button
    Friend WithEvents Tool1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tool6 As System.Windows.Forms.Button
    Friend WithEvents Tool5 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents System4 As System.Windows.Forms.Button
    Friend WithEvents System3 As System.Windows.Forms.Button
    Friend WithEvents System2 As System.Windows.Forms.Button
    Friend WithEvents System1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tool7 As System.Windows.Forms.Button


End Class
