<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStanMRT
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RdbMRT3 = New System.Windows.Forms.RadioButton
        Me.RdbMRT2 = New System.Windows.Forms.RadioButton
        Me.RdbMRT1 = New System.Windows.Forms.RadioButton
        Me.BtnOK = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RdbMRT3)
        Me.GroupBox1.Controls.Add(Me.RdbMRT2)
        Me.GroupBox1.Controls.Add(Me.RdbMRT1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 122)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stanovení MRT"
        '
        'RdbMRT3
        '
        Me.RdbMRT3.AutoSize = True
        Me.RdbMRT3.Location = New System.Drawing.Point(16, 88)
        Me.RdbMRT3.Name = "RdbMRT3"
        Me.RdbMRT3.Size = New System.Drawing.Size(236, 17)
        Me.RdbMRT3.TabIndex = 2
        Me.RdbMRT3.Text = "Výpočet z povrchových teplot okolních stěn"
        Me.RdbMRT3.UseVisualStyleBackColor = True
        '
        'RdbMRT2
        '
        Me.RdbMRT2.AutoSize = True
        Me.RdbMRT2.Location = New System.Drawing.Point(16, 56)
        Me.RdbMRT2.Name = "RdbMRT2"
        Me.RdbMRT2.Size = New System.Drawing.Size(88, 17)
        Me.RdbMRT2.TabIndex = 1
        Me.RdbMRT2.Text = "Přímé zadání"
        Me.RdbMRT2.UseVisualStyleBackColor = True
        '
        'RdbMRT1
        '
        Me.RdbMRT1.AutoSize = True
        Me.RdbMRT1.Location = New System.Drawing.Point(16, 24)
        Me.RdbMRT1.Name = "RdbMRT1"
        Me.RdbMRT1.Size = New System.Drawing.Size(206, 17)
        Me.RdbMRT1.TabIndex = 0
        Me.RdbMRT1.Text = "Odpovídá přibližně teplotě vzduchu"
        Me.RdbMRT1.UseVisualStyleBackColor = True
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(224, 138)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(88, 24)
        Me.BtnOK.TabIndex = 1
        Me.BtnOK.Text = "OK"
        '
        'FrmStanMRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 168)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmStanMRT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stanovení MRT"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RdbMRT1 As System.Windows.Forms.RadioButton
    Friend WithEvents RdbMRT2 As System.Windows.Forms.RadioButton
    Friend WithEvents RdbMRT3 As System.Windows.Forms.RadioButton
    Friend WithEvents BtnOK As System.Windows.Forms.Button
End Class
