<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIzolace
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Kalhoty, tričko, šortky, ponožky, sandály", "0,3"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spodky, košile s kr. rukávem, lehké kalhoty, ponožky, boty", "0,5"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Kalhotky, spodnička, punčochy, šaty, střevíce", "0,7"}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spodní prádlo, košile, kalhoty, ponožky, boty", "0,7"}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Kalhotky, košile, kalhoty, bunda, ponožky, boty", "1,0"}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Kalhotky, punčochy, halenka, dlouhá sukně, bunda, boty", "1,1"}, -1)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dlouhé spodní prádlo, košile, kalhoty, svetr, bunda, ponožky, boty", "1,3"}, -1)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Krátké spodní prádlo, košile, kalhoty, vesta, bunda, kabát, ponožky, boty", "1,5"}, -1)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spodky, kombinéza, ponožky, boty", "0,7"}, -1)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spodky, košile, kombinéza, ponožky, boty", "0,8"}, -1)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spodky, košile, kalhoty, prac. šaty, ponožky, boty", "0,9"}, -1)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Krátké spodní prádlo, košile, kalhoty, bunda, ponožky, boty", "1,0"}, -1)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dlouhé spodní prádlo, termobunda, ponožky, boty", "1,2"}, -1)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Krátké spodní prádlo, košile, kalhoty, bunda, silná prošívaná venkovní bunda a kombinéza, ponožky, boty", "1,4"}, -1)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Krátké spodní prádlo, košile, kalhoty, bunda, silná prošívaná venkovní bunda a kombinéza, ponožky, boty, čepice, rukavice", "2,0"}, -1)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dlouhé spodní prádlo, termobunda a kalhoty, parka, silná kombinéza, ponožky, boty, čepice, rukavice", "2,55"}, -1)
        Me.LvwIzolace = New System.Windows.Forms.ListView
        Me.ColOdev = New System.Windows.Forms.ColumnHeader
        Me.ColIcl = New System.Windows.Forms.ColumnHeader
        Me.BtnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LvwIzolace
        '
        Me.LvwIzolace.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColOdev, Me.ColIcl})
        Me.LvwIzolace.FullRowSelect = True
        Me.LvwIzolace.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16})
        Me.LvwIzolace.Location = New System.Drawing.Point(8, 8)
        Me.LvwIzolace.MultiSelect = False
        Me.LvwIzolace.Name = "LvwIzolace"
        Me.LvwIzolace.Size = New System.Drawing.Size(768, 296)
        Me.LvwIzolace.TabIndex = 0
        Me.LvwIzolace.View = System.Windows.Forms.View.Details
        '
        'ColOdev
        '
        Me.ColOdev.Text = "Oděv"
        Me.ColOdev.Width = 680
        '
        'ColIcl
        '
        Me.ColIcl.Text = "Icl [clo]"
        Me.ColIcl.Width = 60
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(688, 312)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(88, 24)
        Me.BtnOK.TabIndex = 1
        Me.BtnOK.Text = "OK"
        '
        'FrmIzolace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 344)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.LvwIzolace)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmIzolace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Izolace oděvu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LvwIzolace As System.Windows.Forms.ListView
    Friend WithEvents ColOdev As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColIcl As System.Windows.Forms.ColumnHeader
    Friend WithEvents BtnOK As System.Windows.Forms.Button
End Class
