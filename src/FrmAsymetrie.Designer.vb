<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAsymetrie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAsymetrie))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RdbPravaLeva = New System.Windows.Forms.RadioButton
        Me.RdbPredniZadni = New System.Windows.Forms.RadioButton
        Me.RdbStropPodlaha = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.BtnOK = New System.Windows.Forms.Button
        Me.PctAsymStrPdl = New System.Windows.Forms.PictureBox
        Me.PctAsymPredniZadni = New System.Windows.Forms.PictureBox
        Me.PctAsymPravaLeva = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RdbCHStrop = New System.Windows.Forms.RadioButton
        Me.RdbCHStena = New System.Windows.Forms.RadioButton
        Me.RdbOTStrop = New System.Windows.Forms.RadioButton
        Me.RdbOTStena = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctAsymStrPdl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctAsymPredniZadni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctAsymPravaLeva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RdbPravaLeva)
        Me.GroupBox1.Controls.Add(Me.RdbPredniZadni)
        Me.GroupBox1.Controls.Add(Me.RdbStropPodlaha)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(244, 122)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Určení směru osálání"
        '
        'RdbPravaLeva
        '
        Me.RdbPravaLeva.AutoSize = True
        Me.RdbPravaLeva.Location = New System.Drawing.Point(16, 88)
        Me.RdbPravaLeva.Name = "RdbPravaLeva"
        Me.RdbPravaLeva.Size = New System.Drawing.Size(112, 17)
        Me.RdbPravaLeva.TabIndex = 2
        Me.RdbPravaLeva.Text = "Stěna pravá - levá"
        Me.RdbPravaLeva.UseVisualStyleBackColor = True
        '
        'RdbPredniZadni
        '
        Me.RdbPredniZadni.AutoSize = True
        Me.RdbPredniZadni.Location = New System.Drawing.Point(16, 56)
        Me.RdbPredniZadni.Name = "RdbPredniZadni"
        Me.RdbPredniZadni.Size = New System.Drawing.Size(124, 17)
        Me.RdbPredniZadni.TabIndex = 1
        Me.RdbPredniZadni.Text = "Stěna přední - zadní"
        Me.RdbPredniZadni.UseVisualStyleBackColor = True
        '
        'RdbStropPodlaha
        '
        Me.RdbStropPodlaha.AutoSize = True
        Me.RdbStropPodlaha.Checked = True
        Me.RdbStropPodlaha.Location = New System.Drawing.Point(16, 24)
        Me.RdbStropPodlaha.Name = "RdbStropPodlaha"
        Me.RdbStropPodlaha.Size = New System.Drawing.Size(98, 17)
        Me.RdbStropPodlaha.TabIndex = 0
        Me.RdbStropPodlaha.TabStop = True
        Me.RdbStropPodlaha.Text = "Podlaha - Strop"
        Me.RdbStropPodlaha.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 248)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 24)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(422, 246)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(88, 24)
        Me.BtnOK.TabIndex = 8
        Me.BtnOK.Text = "OK"
        '
        'PctAsymStrPdl
        '
        Me.PctAsymStrPdl.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PctAsymStrPdl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PctAsymStrPdl.Image = CType(resources.GetObject("PctAsymStrPdl.Image"), System.Drawing.Image)
        Me.PctAsymStrPdl.Location = New System.Drawing.Point(266, 12)
        Me.PctAsymStrPdl.Name = "PctAsymStrPdl"
        Me.PctAsymStrPdl.Size = New System.Drawing.Size(244, 228)
        Me.PctAsymStrPdl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PctAsymStrPdl.TabIndex = 12
        Me.PctAsymStrPdl.TabStop = False
        '
        'PctAsymPredniZadni
        '
        Me.PctAsymPredniZadni.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PctAsymPredniZadni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PctAsymPredniZadni.Image = CType(resources.GetObject("PctAsymPredniZadni.Image"), System.Drawing.Image)
        Me.PctAsymPredniZadni.Location = New System.Drawing.Point(266, 12)
        Me.PctAsymPredniZadni.Name = "PctAsymPredniZadni"
        Me.PctAsymPredniZadni.Size = New System.Drawing.Size(244, 228)
        Me.PctAsymPredniZadni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PctAsymPredniZadni.TabIndex = 13
        Me.PctAsymPredniZadni.TabStop = False
        '
        'PctAsymPravaLeva
        '
        Me.PctAsymPravaLeva.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PctAsymPravaLeva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PctAsymPravaLeva.Image = CType(resources.GetObject("PctAsymPravaLeva.Image"), System.Drawing.Image)
        Me.PctAsymPravaLeva.Location = New System.Drawing.Point(266, 12)
        Me.PctAsymPravaLeva.Name = "PctAsymPravaLeva"
        Me.PctAsymPravaLeva.Size = New System.Drawing.Size(244, 228)
        Me.PctAsymPravaLeva.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PctAsymPravaLeva.TabIndex = 14
        Me.PctAsymPravaLeva.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RdbOTStena)
        Me.GroupBox2.Controls.Add(Me.RdbOTStrop)
        Me.GroupBox2.Controls.Add(Me.RdbCHStena)
        Me.GroupBox2.Controls.Add(Me.RdbCHStrop)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 143)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(244, 97)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Definice sálavého povrchu"
        '
        'RdbCHStrop
        '
        Me.RdbCHStrop.AutoSize = True
        Me.RdbCHStrop.Checked = True
        Me.RdbCHStrop.Location = New System.Drawing.Point(21, 28)
        Me.RdbCHStrop.Name = "RdbCHStrop"
        Me.RdbCHStrop.Size = New System.Drawing.Size(89, 17)
        Me.RdbCHStrop.TabIndex = 0
        Me.RdbCHStrop.TabStop = True
        Me.RdbCHStrop.Text = "Chladný strop"
        Me.RdbCHStrop.UseVisualStyleBackColor = True
        '
        'RdbCHStena
        '
        Me.RdbCHStena.AutoSize = True
        Me.RdbCHStena.Location = New System.Drawing.Point(21, 60)
        Me.RdbCHStena.Name = "RdbCHStena"
        Me.RdbCHStena.Size = New System.Drawing.Size(93, 17)
        Me.RdbCHStena.TabIndex = 0
        Me.RdbCHStena.Text = "Chladná stěna"
        Me.RdbCHStena.UseVisualStyleBackColor = True
        '
        'RdbOTStrop
        '
        Me.RdbOTStrop.AutoSize = True
        Me.RdbOTStrop.Location = New System.Drawing.Point(137, 28)
        Me.RdbOTStrop.Name = "RdbOTStrop"
        Me.RdbOTStrop.Size = New System.Drawing.Size(77, 17)
        Me.RdbOTStrop.TabIndex = 0
        Me.RdbOTStrop.Text = "Teplý strop"
        Me.RdbOTStrop.UseVisualStyleBackColor = True
        '
        'RdbOTStena
        '
        Me.RdbOTStena.AutoSize = True
        Me.RdbOTStena.Location = New System.Drawing.Point(137, 60)
        Me.RdbOTStena.Name = "RdbOTStena"
        Me.RdbOTStena.Size = New System.Drawing.Size(81, 17)
        Me.RdbOTStena.TabIndex = 0
        Me.RdbOTStena.Text = "Teplá stěna"
        Me.RdbOTStena.UseVisualStyleBackColor = True
        '
        'FrmAsymetrie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 276)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PctAsymPravaLeva)
        Me.Controls.Add(Me.PctAsymPredniZadni)
        Me.Controls.Add(Me.PctAsymStrPdl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmAsymetrie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asymetrie radiační teploty"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctAsymStrPdl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctAsymPredniZadni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctAsymPravaLeva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RdbPravaLeva As System.Windows.Forms.RadioButton
    Friend WithEvents RdbPredniZadni As System.Windows.Forms.RadioButton
    Friend WithEvents RdbStropPodlaha As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents PctAsymStrPdl As System.Windows.Forms.PictureBox
    Friend WithEvents PctAsymPredniZadni As System.Windows.Forms.PictureBox
    Friend WithEvents PctAsymPravaLeva As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RdbOTStena As System.Windows.Forms.RadioButton
    Friend WithEvents RdbOTStrop As System.Windows.Forms.RadioButton
    Friend WithEvents RdbCHStena As System.Windows.Forms.RadioButton
    Friend WithEvents RdbCHStrop As System.Windows.Forms.RadioButton
End Class
