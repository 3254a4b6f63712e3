<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3_SerialNr
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TBS1 = New System.Windows.Forms.TextBox()
        Me.TBS2 = New System.Windows.Forms.TextBox()
        Me.TBS3 = New System.Windows.Forms.TextBox()
        Me.TBS4 = New System.Windows.Forms.TextBox()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.ButtonDemo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(15, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(203, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "*** DEMO VERSION! ***"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(18, 40)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(424, 60)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Dies ist die Demoversion mit eingeschränktem Funktionsumfang. " & _
            "Wenn Sie die Vollversion erworben haben, geben Sie hier bitte Ihre Produkt ID ein."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Produkt ID:"
        '
        'TBS1
        '
        Me.TBS1.Location = New System.Drawing.Point(122, 114)
        Me.TBS1.Name = "TBS1"
        Me.TBS1.Size = New System.Drawing.Size(67, 20)
        Me.TBS1.TabIndex = 3
        '
        'TBS2
        '
        Me.TBS2.Location = New System.Drawing.Point(195, 114)
        Me.TBS2.Name = "TBS2"
        Me.TBS2.Size = New System.Drawing.Size(77, 20)
        Me.TBS2.TabIndex = 4
        '
        'TBS3
        '
        Me.TBS3.Location = New System.Drawing.Point(278, 114)
        Me.TBS3.Name = "TBS3"
        Me.TBS3.Size = New System.Drawing.Size(77, 20)
        Me.TBS3.TabIndex = 5
        '
        'TBS4
        '
        Me.TBS4.Location = New System.Drawing.Point(361, 114)
        Me.TBS4.Name = "TBS4"
        Me.TBS4.Size = New System.Drawing.Size(77, 20)
        Me.TBS4.TabIndex = 6
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSpeichern.Location = New System.Drawing.Point(80, 155)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(140, 32)
        Me.ButtonSpeichern.TabIndex = 7
        Me.ButtonSpeichern.Text = "Produkt ID speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'ButtonDemo
        '
        Me.ButtonDemo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonDemo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonDemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDemo.Location = New System.Drawing.Point(240, 155)
        Me.ButtonDemo.Name = "ButtonDemo"
        Me.ButtonDemo.Size = New System.Drawing.Size(140, 32)
        Me.ButtonDemo.TabIndex = 8
        Me.ButtonDemo.Text = "Weiter mit Demo"
        Me.ButtonDemo.UseVisualStyleBackColor = False
        '
        'Form3_SerialNr
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.ButtonDemo
        Me.ClientSize = New System.Drawing.Size(456, 205)
        Me.Controls.Add(Me.ButtonDemo)
        Me.Controls.Add(Me.ButtonSpeichern)
        Me.Controls.Add(Me.TBS4)
        Me.Controls.Add(Me.TBS3)
        Me.Controls.Add(Me.TBS2)
        Me.Controls.Add(Me.TBS1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form3_SerialNr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Produkt ID"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TBS1 As System.Windows.Forms.TextBox
    Friend WithEvents TBS2 As System.Windows.Forms.TextBox
    Friend WithEvents TBS3 As System.Windows.Forms.TextBox
    Friend WithEvents TBS4 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSpeichern As System.Windows.Forms.Button
    Friend WithEvents ButtonDemo As System.Windows.Forms.Button
End Class
