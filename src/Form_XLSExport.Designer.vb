<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_XLSExport
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_XLSExport))
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.RadioButtonSemikolon = New System.Windows.Forms.RadioButton
        Me.RadioButtonKomma = New System.Windows.Forms.RadioButton
        Me.RadioButtonTab = New System.Windows.Forms.RadioButton
        Me.ComboBoxEndung = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TBFile = New System.Windows.Forms.TextBox
        Me.BTExport = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonExit
        '
        Me.ButtonExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Image = CType(resources.GetObject("ButtonExit.Image"), System.Drawing.Image)
        Me.ButtonExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonExit.Location = New System.Drawing.Point(556, 68)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(113, 32)
        Me.ButtonExit.TabIndex = 23
        Me.ButtonExit.Text = "Exit"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSemikolon)
        Me.GroupBox1.Controls.Add(Me.RadioButtonKomma)
        Me.GroupBox1.Controls.Add(Me.RadioButtonTab)
        Me.GroupBox1.Controls.Add(Me.ComboBoxEndung)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 69)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CSV / XLS Parameter"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Trennzeichen:"
        '
        'RadioButtonSemikolon
        '
        Me.RadioButtonSemikolon.AutoSize = True
        Me.RadioButtonSemikolon.Location = New System.Drawing.Point(214, 14)
        Me.RadioButtonSemikolon.Name = "RadioButtonSemikolon"
        Me.RadioButtonSemikolon.Size = New System.Drawing.Size(86, 17)
        Me.RadioButtonSemikolon.TabIndex = 19
        Me.RadioButtonSemikolon.Text = "Semikolon (;)"
        Me.RadioButtonSemikolon.UseVisualStyleBackColor = True
        '
        'RadioButtonKomma
        '
        Me.RadioButtonKomma.AutoSize = True
        Me.RadioButtonKomma.Location = New System.Drawing.Point(136, 14)
        Me.RadioButtonKomma.Name = "RadioButtonKomma"
        Me.RadioButtonKomma.Size = New System.Drawing.Size(72, 17)
        Me.RadioButtonKomma.TabIndex = 18
        Me.RadioButtonKomma.Text = "Komma (,)"
        Me.RadioButtonKomma.UseVisualStyleBackColor = True
        '
        'RadioButtonTab
        '
        Me.RadioButtonTab.AutoSize = True
        Me.RadioButtonTab.Checked = True
        Me.RadioButtonTab.Location = New System.Drawing.Point(84, 14)
        Me.RadioButtonTab.Name = "RadioButtonTab"
        Me.RadioButtonTab.Size = New System.Drawing.Size(46, 17)
        Me.RadioButtonTab.TabIndex = 17
        Me.RadioButtonTab.TabStop = True
        Me.RadioButtonTab.Text = "TAB"
        Me.RadioButtonTab.UseVisualStyleBackColor = True
        '
        'ComboBoxEndung
        '
        Me.ComboBoxEndung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEndung.FormattingEnabled = True
        Me.ComboBoxEndung.Location = New System.Drawing.Point(84, 37)
        Me.ComboBoxEndung.Name = "ComboBoxEndung"
        Me.ComboBoxEndung.Size = New System.Drawing.Size(67, 21)
        Me.ComboBoxEndung.TabIndex = 16
        Me.ComboBoxEndung.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Endung:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.TBFile)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(506, 52)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "... in File"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(474, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 23)
        Me.Button1.TabIndex = 26
        Me.Button1.TabStop = False
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TBFile
        '
        Me.TBFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBFile.Location = New System.Drawing.Point(9, 19)
        Me.TBFile.Name = "TBFile"
        Me.TBFile.Size = New System.Drawing.Size(459, 22)
        Me.TBFile.TabIndex = 0
        Me.TBFile.TabStop = False
        '
        'BTExport
        '
        Me.BTExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTExport.Location = New System.Drawing.Point(556, 26)
        Me.BTExport.Name = "BTExport"
        Me.BTExport.Size = New System.Drawing.Size(113, 32)
        Me.BTExport.TabIndex = 26
        Me.BTExport.Text = "Export!"
        Me.BTExport.UseVisualStyleBackColor = True
        '
        'Form_XLSExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 175)
        Me.Controls.Add(Me.BTExport)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form_XLSExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "XLS CSV Export"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonSemikolon As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKomma As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTab As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxEndung As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TBFile As System.Windows.Forms.TextBox
    Friend WithEvents BTExport As System.Windows.Forms.Button
End Class
