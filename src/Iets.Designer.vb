<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Iets
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Iets))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.IetsToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IetsToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem, Me.IetsToolStripMenuItem1, Me.IetsToolStripMenuItem2, Me.IetsToolStripMenuItem5})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'IetsToolStripMenuItem
        '
        Me.IetsToolStripMenuItem.Name = "IetsToolStripMenuItem"
        resources.ApplyResources(Me.IetsToolStripMenuItem, "IetsToolStripMenuItem")
        '
        'IetsToolStripMenuItem1
        '
        Me.IetsToolStripMenuItem1.Name = "IetsToolStripMenuItem1"
        resources.ApplyResources(Me.IetsToolStripMenuItem1, "IetsToolStripMenuItem1")
        '
        'IetsToolStripMenuItem2
        '
        Me.IetsToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem3})
        Me.IetsToolStripMenuItem2.Name = "IetsToolStripMenuItem2"
        resources.ApplyResources(Me.IetsToolStripMenuItem2, "IetsToolStripMenuItem2")
        '
        'IetsToolStripMenuItem3
        '
        Me.IetsToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem4})
        Me.IetsToolStripMenuItem3.Name = "IetsToolStripMenuItem3"
        resources.ApplyResources(Me.IetsToolStripMenuItem3, "IetsToolStripMenuItem3")
        '
        'IetsToolStripMenuItem4
        '
        Me.IetsToolStripMenuItem4.Name = "IetsToolStripMenuItem4"
        resources.ApplyResources(Me.IetsToolStripMenuItem4, "IetsToolStripMenuItem4")
        '
        'IetsToolStripMenuItem5
        '
        Me.IetsToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem6})
        Me.IetsToolStripMenuItem5.Name = "IetsToolStripMenuItem5"
        resources.ApplyResources(Me.IetsToolStripMenuItem5, "IetsToolStripMenuItem5")
        '
        'IetsToolStripMenuItem6
        '
        Me.IetsToolStripMenuItem6.Name = "IetsToolStripMenuItem6"
        resources.ApplyResources(Me.IetsToolStripMenuItem6, "IetsToolStripMenuItem6")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem7, Me.IetsToolStripMenuItem8, Me.IToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'IetsToolStripMenuItem7
        '
        Me.IetsToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem16})
        Me.IetsToolStripMenuItem7.Name = "IetsToolStripMenuItem7"
        resources.ApplyResources(Me.IetsToolStripMenuItem7, "IetsToolStripMenuItem7")
        '
        'IetsToolStripMenuItem16
        '
        Me.IetsToolStripMenuItem16.Name = "IetsToolStripMenuItem16"
        resources.ApplyResources(Me.IetsToolStripMenuItem16, "IetsToolStripMenuItem16")
        '
        'IetsToolStripMenuItem8
        '
        Me.IetsToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem9, Me.IetsToolStripMenuItem10, Me.IetsToolStripMenuItem11, Me.IetsToolStripMenuItem12})
        Me.IetsToolStripMenuItem8.Name = "IetsToolStripMenuItem8"
        resources.ApplyResources(Me.IetsToolStripMenuItem8, "IetsToolStripMenuItem8")
        '
        'IetsToolStripMenuItem9
        '
        Me.IetsToolStripMenuItem9.Name = "IetsToolStripMenuItem9"
        resources.ApplyResources(Me.IetsToolStripMenuItem9, "IetsToolStripMenuItem9")
        '
        'IetsToolStripMenuItem10
        '
        Me.IetsToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem13})
        Me.IetsToolStripMenuItem10.Name = "IetsToolStripMenuItem10"
        resources.ApplyResources(Me.IetsToolStripMenuItem10, "IetsToolStripMenuItem10")
        '
        'IetsToolStripMenuItem13
        '
        Me.IetsToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem14, Me.IetsToolStripMenuItem15})
        Me.IetsToolStripMenuItem13.Name = "IetsToolStripMenuItem13"
        resources.ApplyResources(Me.IetsToolStripMenuItem13, "IetsToolStripMenuItem13")
        '
        'IetsToolStripMenuItem14
        '
        Me.IetsToolStripMenuItem14.Name = "IetsToolStripMenuItem14"
        resources.ApplyResources(Me.IetsToolStripMenuItem14, "IetsToolStripMenuItem14")
        '
        'IetsToolStripMenuItem15
        '
        Me.IetsToolStripMenuItem15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IetsToolStripMenuItem17})
        Me.IetsToolStripMenuItem15.Name = "IetsToolStripMenuItem15"
        resources.ApplyResources(Me.IetsToolStripMenuItem15, "IetsToolStripMenuItem15")
        '
        'IetsToolStripMenuItem17
        '
        Me.IetsToolStripMenuItem17.Name = "IetsToolStripMenuItem17"
        resources.ApplyResources(Me.IetsToolStripMenuItem17, "IetsToolStripMenuItem17")
        '
        'IetsToolStripMenuItem11
        '
        Me.IetsToolStripMenuItem11.Name = "IetsToolStripMenuItem11"
        resources.ApplyResources(Me.IetsToolStripMenuItem11, "IetsToolStripMenuItem11")
        '
        'IetsToolStripMenuItem12
        '
        Me.IetsToolStripMenuItem12.Name = "IetsToolStripMenuItem12"
        resources.ApplyResources(Me.IetsToolStripMenuItem12, "IetsToolStripMenuItem12")
        '
        'IToolStripMenuItem
        '
        Me.IToolStripMenuItem.Name = "IToolStripMenuItem"
        resources.ApplyResources(Me.IToolStripMenuItem, "IToolStripMenuItem")
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Value = 5
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'ProgressBar2
        '
        resources.ApplyResources(Me.ProgressBar2, "ProgressBar2")
        Me.ProgressBar2.Name = "ProgressBar2"
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'Timer2
        '
        Me.Timer2.Interval = 50
        '
        'Iets
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Gray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Iets"
        Me.Tag = "iets"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents IetsToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IetsToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents IetsToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem

End Class
