<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DataGrid1 = New System.Windows.Forms.DataGrid()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.LabelDemo1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XMLDateiÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XMLDateiSpeichernUnterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateiSchliessenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XLSCSVExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XMLRohdatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpecialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchreibschutzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.LabelVersion = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelZeilen = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(8, 27)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(776, 497)
        Me.DataGrid1.TabIndex = 0
        '
        'LabelDemo1
        '
        Me.LabelDemo1.AutoSize = True
        Me.LabelDemo1.BackColor = System.Drawing.Color.Red
        Me.LabelDemo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDemo1.ForeColor = System.Drawing.Color.Yellow
        Me.LabelDemo1.Location = New System.Drawing.Point(224, 59)
        Me.LabelDemo1.Name = "LabelDemo1"
        Me.LabelDemo1.Size = New System.Drawing.Size(203, 20)
        Me.LabelDemo1.TabIndex = 12
        Me.LabelDemo1.Text = "*** DEMO VERSION! ***"
        Me.LabelDemo1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DatenToolStripMenuItem, Me.SpecialsToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XMLDateiÖffnenToolStripMenuItem, Me.XMLDateiSpeichernUnterToolStripMenuItem, Me.DateiSchliessenToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'XMLDateiÖffnenToolStripMenuItem
        '
        Me.XMLDateiÖffnenToolStripMenuItem.Image = CType(resources.GetObject("XMLDateiÖffnenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.XMLDateiÖffnenToolStripMenuItem.Name = "XMLDateiÖffnenToolStripMenuItem"
        Me.XMLDateiÖffnenToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.XMLDateiÖffnenToolStripMenuItem.Text = "XML Datei öffnen"
        '
        'XMLDateiSpeichernUnterToolStripMenuItem
        '
        Me.XMLDateiSpeichernUnterToolStripMenuItem.Image = CType(resources.GetObject("XMLDateiSpeichernUnterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.XMLDateiSpeichernUnterToolStripMenuItem.Name = "XMLDateiSpeichernUnterToolStripMenuItem"
        Me.XMLDateiSpeichernUnterToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.XMLDateiSpeichernUnterToolStripMenuItem.Text = "XML Datei speichern unter"
        '
        'DateiSchliessenToolStripMenuItem
        '
        Me.DateiSchliessenToolStripMenuItem.Name = "DateiSchliessenToolStripMenuItem"
        Me.DateiSchliessenToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DateiSchliessenToolStripMenuItem.Text = "Datei schliessen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(210, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'DatenToolStripMenuItem
        '
        Me.DatenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XLSCSVExportToolStripMenuItem, Me.XMLRohdatenToolStripMenuItem})
        Me.DatenToolStripMenuItem.Name = "DatenToolStripMenuItem"
        Me.DatenToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.DatenToolStripMenuItem.Text = "Daten"
        '
        'XLSCSVExportToolStripMenuItem
        '
        Me.XLSCSVExportToolStripMenuItem.Image = CType(resources.GetObject("XLSCSVExportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.XLSCSVExportToolStripMenuItem.Name = "XLSCSVExportToolStripMenuItem"
        Me.XLSCSVExportToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.XLSCSVExportToolStripMenuItem.Text = "XLS CSV Export"
        '
        'XMLRohdatenToolStripMenuItem
        '
        Me.XMLRohdatenToolStripMenuItem.Image = CType(resources.GetObject("XMLRohdatenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.XMLRohdatenToolStripMenuItem.Name = "XMLRohdatenToolStripMenuItem"
        Me.XMLRohdatenToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.XMLRohdatenToolStripMenuItem.Text = "XML Raw Content"
        '
        'SpecialsToolStripMenuItem
        '
        Me.SpecialsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchreibschutzToolStripMenuItem, Me.DebugToolStripMenuItem})
        Me.SpecialsToolStripMenuItem.Name = "SpecialsToolStripMenuItem"
        Me.SpecialsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SpecialsToolStripMenuItem.Text = "Specials"
        '
        'SchreibschutzToolStripMenuItem
        '
        Me.SchreibschutzToolStripMenuItem.Name = "SchreibschutzToolStripMenuItem"
        Me.SchreibschutzToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.SchreibschutzToolStripMenuItem.Text = "Schreibschutz"
        '
        'DebugToolStripMenuItem
        '
        Me.DebugToolStripMenuItem.Name = "DebugToolStripMenuItem"
        Me.DebugToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DebugToolStripMenuItem.Text = "Debug"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelVersion, Me.ToolStripSeparator2, Me.ToolStripStatusLabel1, Me.LabelZeilen})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 543)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 23)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'LabelVersion
        '
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(47, 18)
        Me.LabelVersion.Text = "V.1.0.16"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'LabelZeilen
        '
        Me.LabelZeilen.Name = "LabelZeilen"
        Me.LabelZeilen.Size = New System.Drawing.Size(19, 18)
        Me.LabelZeilen.Text = "00"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(42, 18)
        Me.ToolStripStatusLabel1.Text = "Zeilen:"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.LabelDemo1)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AE XML Viewer"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents LabelDemo1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XMLDateiÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XMLDateiSpeichernUnterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateiSchliessenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecialsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchreibschutzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XLSCSVExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents LabelVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelZeilen As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents XMLRohdatenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
