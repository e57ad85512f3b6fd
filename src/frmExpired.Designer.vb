<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpired
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblDemo As System.Windows.Forms.Label
    Friend WithEvents btnBuy As System.Windows.Forms.PictureBox
    Friend WithEvents pctImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnLater As System.Windows.Forms.Button
    Friend WithEvents btnBuy2 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmExpired))
        Me.btnBuy2 = New System.Windows.Forms.Button
        Me.btnLater = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.lblDemo = New System.Windows.Forms.Label
        Me.lblText = New System.Windows.Forms.Label
        Me.btnBuy = New System.Windows.Forms.PictureBox
        Me.pctImage = New System.Windows.Forms.PictureBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnBuy2
        '
        Me.btnBuy2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnBuy2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBuy2.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.btnBuy2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnBuy2.Location = New System.Drawing.Point(77, 312)
        Me.btnBuy2.Name = "btnBuy2"
        Me.btnBuy2.Size = New System.Drawing.Size(92, 32)
        Me.btnBuy2.TabIndex = 2
        Me.btnBuy2.Text = "Buy Now!"
        '
        'btnLater
        '
        Me.btnLater.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnLater.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnLater.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.btnLater.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnLater.Location = New System.Drawing.Point(200, 312)
        Me.btnLater.Name = "btnLater"
        Me.btnLater.Size = New System.Drawing.Size(92, 32)
        Me.btnLater.TabIndex = 1
        Me.btnLater.Text = "Maybe Later"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(74, 264)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(219, 27)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.vendor-site.example"
        '
        'lblDemo
        '
        Me.lblDemo.AutoSize = True
        Me.lblDemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemo.Location = New System.Drawing.Point(8, 103)
        Me.lblDemo.Name = "lblDemo"
        Me.lblDemo.Size = New System.Drawing.Size(354, 27)
        Me.lblDemo.TabIndex = 14
        Me.lblDemo.Text = "This is a Demo Version of Picssage."
        '
        'lblText
        '
        Me.lblText.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.Location = New System.Drawing.Point(59, 223)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(249, 26)
        Me.lblText.TabIndex = 16
        Me.lblText.Text = "Demo Version has expired"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnBuy
        '
        Me.btnBuy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy.Image = CType(resources.GetObject("btnBuy.Image"), System.Drawing.Image)
        Me.btnBuy.Location = New System.Drawing.Point(24, 143)
        Me.btnBuy.Name = "btnBuy"
        Me.btnBuy.Size = New System.Drawing.Size(322, 60)
        Me.btnBuy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnBuy.TabIndex = 15
        Me.btnBuy.TabStop = False
        '
        'pctImage
        '
        Me.pctImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctImage.Image = CType(resources.GetObject("pctImage.Image"), System.Drawing.Image)
        Me.pctImage.Location = New System.Drawing.Point(8, 7)
        Me.pctImage.Name = "pctImage"
        Me.pctImage.Size = New System.Drawing.Size(352, 83)
        Me.pctImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctImage.TabIndex = 13
        Me.pctImage.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.btnExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnExit.Location = New System.Drawing.Point(200, 312)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(92, 32)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "Exit"
        Me.btnExit.Visible = False
        '
        'frmExpired
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(366, 360)
        Me.Controls.Add(Me.btnBuy2)
        Me.Controls.Add(Me.btnLater)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lblDemo)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.btnBuy)
        Me.Controls.Add(Me.pctImage)
        Me.Controls.Add(Me.btnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExpired"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Picssage Demo"
        Me.ResumeLayout(False)

    End Sub

End Class
