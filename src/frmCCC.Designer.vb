<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCCC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCCC))
        Me.picCCC1 = New System.Windows.Forms.PictureBox()
        Me.picCCC2 = New System.Windows.Forms.PictureBox()
        Me.picCCC3 = New System.Windows.Forms.PictureBox()
        Me.picCCC4 = New System.Windows.Forms.PictureBox()
        Me.picCCC5 = New System.Windows.Forms.PictureBox()
        Me.picCCC6 = New System.Windows.Forms.PictureBox()
        Me.picCCC12 = New System.Windows.Forms.PictureBox()
        Me.picCCC11 = New System.Windows.Forms.PictureBox()
        Me.picCCC10 = New System.Windows.Forms.PictureBox()
        Me.picCCC9 = New System.Windows.Forms.PictureBox()
        Me.picCCC8 = New System.Windows.Forms.PictureBox()
        Me.picCCC7 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSKIP = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        CType(Me.picCCC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCCC7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picCCC1
        '
        Me.picCCC1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC1.Image = My.Resources.Resources.Asnuntuck
        Me.picCCC1.Location = New System.Drawing.Point(19, 81)
        Me.picCCC1.Name = "picCCC1"
        Me.picCCC1.Size = New System.Drawing.Size(90, 90)
        Me.picCCC1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC1.TabIndex = 0
        Me.picCCC1.TabStop = False
        '
        'picCCC2
        '
        Me.picCCC2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC2.Image = My.Resources.Resources.Capital
        Me.picCCC2.Location = New System.Drawing.Point(124, 81)
        Me.picCCC2.Name = "picCCC2"
        Me.picCCC2.Size = New System.Drawing.Size(90, 90)
        Me.picCCC2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC2.TabIndex = 1
        Me.picCCC2.TabStop = False
        '
        'picCCC3
        '
        Me.picCCC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC3.Image = My.Resources.Resources.Gateway
        Me.picCCC3.Location = New System.Drawing.Point(229, 81)
        Me.picCCC3.Name = "picCCC3"
        Me.picCCC3.Size = New System.Drawing.Size(90, 90)
        Me.picCCC3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC3.TabIndex = 2
        Me.picCCC3.TabStop = False
        '
        'picCCC4
        '
        Me.picCCC4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC4.Image = My.Resources.Resources.Housatonic
        Me.picCCC4.Location = New System.Drawing.Point(334, 81)
        Me.picCCC4.Name = "picCCC4"
        Me.picCCC4.Size = New System.Drawing.Size(90, 90)
        Me.picCCC4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC4.TabIndex = 3
        Me.picCCC4.TabStop = False
        '
        'picCCC5
        '
        Me.picCCC5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC5.Image = My.Resources.Resources.Manchester
        Me.picCCC5.Location = New System.Drawing.Point(439, 81)
        Me.picCCC5.Name = "picCCC5"
        Me.picCCC5.Size = New System.Drawing.Size(90, 90)
        Me.picCCC5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC5.TabIndex = 4
        Me.picCCC5.TabStop = False
        '
        'picCCC6
        '
        Me.picCCC6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC6.Image = My.Resources.Resources.Middlesex
        Me.picCCC6.Location = New System.Drawing.Point(544, 81)
        Me.picCCC6.Name = "picCCC6"
        Me.picCCC6.Size = New System.Drawing.Size(90, 90)
        Me.picCCC6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC6.TabIndex = 5
        Me.picCCC6.TabStop = False
        '
        'picCCC12
        '
        Me.picCCC12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC12.Image = My.Resources.Resources.Tunxis
        Me.picCCC12.Location = New System.Drawing.Point(544, 219)
        Me.picCCC12.Name = "picCCC12"
        Me.picCCC12.Size = New System.Drawing.Size(90, 90)
        Me.picCCC12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC12.TabIndex = 11
        Me.picCCC12.TabStop = False
        '
        'picCCC11
        '
        Me.picCCC11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC11.Image = My.Resources.Resources.ThreeRivers
        Me.picCCC11.Location = New System.Drawing.Point(439, 219)
        Me.picCCC11.Name = "picCCC11"
        Me.picCCC11.Size = New System.Drawing.Size(90, 90)
        Me.picCCC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC11.TabIndex = 10
        Me.picCCC11.TabStop = False
        '
        'picCCC10
        '
        Me.picCCC10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC10.Image = My.Resources.Resources.QuinebaugValley
        Me.picCCC10.Location = New System.Drawing.Point(334, 219)
        Me.picCCC10.Name = "picCCC10"
        Me.picCCC10.Size = New System.Drawing.Size(90, 90)
        Me.picCCC10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC10.TabIndex = 9
        Me.picCCC10.TabStop = False
        '
        'picCCC9
        '
        Me.picCCC9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC9.Image = My.Resources.Resources.Norwalk
        Me.picCCC9.Location = New System.Drawing.Point(229, 219)
        Me.picCCC9.Name = "picCCC9"
        Me.picCCC9.Size = New System.Drawing.Size(90, 90)
        Me.picCCC9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC9.TabIndex = 8
        Me.picCCC9.TabStop = False
        '
        'picCCC8
        '
        Me.picCCC8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC8.Image = My.Resources.Resources.NorthWestern
        Me.picCCC8.Location = New System.Drawing.Point(124, 219)
        Me.picCCC8.Name = "picCCC8"
        Me.picCCC8.Size = New System.Drawing.Size(90, 90)
        Me.picCCC8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC8.TabIndex = 7
        Me.picCCC8.TabStop = False
        '
        'picCCC7
        '
        Me.picCCC7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCCC7.Image = My.Resources.Resources.Naugatuck
        Me.picCCC7.Location = New System.Drawing.Point(19, 219)
        Me.picCCC7.Name = "picCCC7"
        Me.picCCC7.Size = New System.Drawing.Size(90, 90)
        Me.picCCC7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCCC7.TabIndex = 6
        Me.picCCC7.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(92, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(460, 40)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Connecticut Community Colleges"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(19, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(85, 23)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Asnuntuck"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(124, 177)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(62, 23)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Capital"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(229, 177)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(72, 23)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Gateway"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(334, 177)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(89, 23)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Housatonic"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(439, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(95, 23)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Manchester"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(544, 177)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(85, 23)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Middlesex"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(19, 317)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(87, 23)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Naugatuck"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(124, 317)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(85, 54)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "North Western"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(238, 317)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(72, 23)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Norwalk"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(334, 317)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(90, 54)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Quinebaug Valley"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(439, 317)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(85, 54)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Three Rivers"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(553, 317)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(58, 23)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Tunxis"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(108, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(459, 23)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Select One or click SKIP to continue with your last image."
        '
        'lblSKIP
        '
        Me.lblSKIP.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSKIP.ForeColor = System.Drawing.Color.White
        Me.lblSKIP.Location = New System.Drawing.Point(567, 44)
        Me.lblSKIP.Name = "lblSKIP"
        Me.lblSKIP.Size = New System.Drawing.Size(82, 23)
        Me.lblSKIP.TabIndex = 27
        Me.lblSKIP.Text = "SKIP"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(15, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 58)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Images" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Need" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WorK"
        '
        'frmCCC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(652, 389)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblSKIP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picCCC12)
        Me.Controls.Add(Me.picCCC11)
        Me.Controls.Add(Me.picCCC10)
        Me.Controls.Add(Me.picCCC9)
        Me.Controls.Add(Me.picCCC8)
        Me.Controls.Add(Me.picCCC7)
        Me.Controls.Add(Me.picCCC6)
        Me.Controls.Add(Me.picCCC5)
        Me.Controls.Add(Me.picCCC4)
        Me.Controls.Add(Me.picCCC3)
        Me.Controls.Add(Me.picCCC2)
        Me.Controls.Add(Me.picCCC1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCCC"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connecticut Community Colleges"
        Me.TopMost = True
        CType(Me.picCCC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCCC7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picCCC1 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC2 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC3 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC4 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC5 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC6 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC12 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC11 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC10 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC9 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC8 As System.Windows.Forms.PictureBox
    Friend WithEvents picCCC7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSKIP As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
