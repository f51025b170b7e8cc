<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArtModule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picWizard = New System.Windows.Forms.PictureBox()
        Me.picNext = New System.Windows.Forms.PictureBox()
        Me.lblPrevious = New System.Windows.Forms.Label()
        Me.btnMyPicture = New System.Windows.Forms.Button()
        Me.nudSlot = New System.Windows.Forms.NumericUpDown()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.picWizard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSlot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picWizard
        '
        Me.picWizard.Image = Global.StartPDM.My.Resources.Resources.MagicArtWizard200x200
        Me.picWizard.Location = New System.Drawing.Point(12, 12)
        Me.picWizard.Name = "picWizard"
        Me.picWizard.Size = New System.Drawing.Size(200, 200)
        Me.picWizard.TabStop = False
        '
        'picNext
        '
        Me.picNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picNext.Image = Global.StartPDM.My.Resources.Resources.arrowRed
        Me.picNext.Location = New System.Drawing.Point(172, 222)
        Me.picNext.Name = "picNext"
        Me.picNext.Size = New System.Drawing.Size(40, 40)
        Me.picNext.TabStop = False
        '
        'lblPrevious
        '
        Me.lblPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrevious.Location = New System.Drawing.Point(12, 222)
        Me.lblPrevious.Name = "lblPrevious"
        Me.lblPrevious.Size = New System.Drawing.Size(150, 40)
        Me.lblPrevious.Text = "Previous skin. The red arrow shows the next skin."
        '
        'btnMyPicture
        '
        Me.btnMyPicture.Location = New System.Drawing.Point(12, 272)
        Me.btnMyPicture.Name = "btnMyPicture"
        Me.btnMyPicture.Size = New System.Drawing.Size(150, 26)
        Me.btnMyPicture.TabIndex = 0
        Me.btnMyPicture.Text = "My own picture, slot:"
        '
        'nudSlot
        '
        Me.nudSlot.Location = New System.Drawing.Point(172, 275)
        Me.nudSlot.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudSlot.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudSlot.Name = "nudSlot"
        Me.nudSlot.Size = New System.Drawing.Size(40, 20)
        Me.nudSlot.TabIndex = 1
        Me.nudSlot.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Pictures|*.png;*.jpg;*.jpeg;*.bmp;*.gif|All files|*.*"
        '
        'FrmArtModule
        '
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(224, 310)
        Me.Controls.Add(Me.picWizard)
        Me.Controls.Add(Me.picNext)
        Me.Controls.Add(Me.lblPrevious)
        Me.Controls.Add(Me.btnMyPicture)
        Me.Controls.Add(Me.nudSlot)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmArtModule"
        Me.ShowInTaskbar = False
        Me.Text = "My Art Module"
        Me.TopMost = True
        CType(Me.picWizard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNext, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSlot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picWizard As System.Windows.Forms.PictureBox
    Friend WithEvents picNext As System.Windows.Forms.PictureBox
    Friend WithEvents lblPrevious As System.Windows.Forms.Label
    Friend WithEvents btnMyPicture As System.Windows.Forms.Button
    Friend WithEvents nudSlot As System.Windows.Forms.NumericUpDown
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
