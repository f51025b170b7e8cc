<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblReadToMe = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.SuspendLayout()
        '
        'lblReadToMe
        '
        Me.lblReadToMe.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblReadToMe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReadToMe.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblReadToMe.ForeColor = System.Drawing.Color.White
        Me.lblReadToMe.Location = New System.Drawing.Point(20, 20)
        Me.lblReadToMe.Name = "lblReadToMe"
        Me.lblReadToMe.Size = New System.Drawing.Size(200, 50)
        Me.lblReadToMe.Text = "Read to me"
        Me.lblReadToMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 11.0!)
        Me.Label1.Location = New System.Drawing.Point(20, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 250)
        Me.Label1.Text = "This is the start, PDM program, a new kind of start program with a personal data manager, for all versions of windows. " &
            "The start image sits on your desktop. Drag it anywhere, double click it to minimize your desktop entries, and right click it for the menu of windows places, folders, websites and more. " &
            "Click on the grey, data module rectangle between the letter A, and the letter B, to show or hide your personal data manager, where you can keep all your very personal data in one place, encrypted using advanced encryption techniques before it is written to your hard drive. " &
            "Right click that rectangle to open the art module, where you can choose a skin for the start image, or a picture of your own."
        '
        'lblPrint
        '
        Me.lblPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrint.ForeColor = System.Drawing.Color.Blue
        Me.lblPrint.Location = New System.Drawing.Point(20, 345)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(150, 20)
        Me.lblPrint.Text = "Print This Page"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "Start PDM Introduction"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        '
        'frmSplash2
        '
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(600, 375)
        Me.Controls.Add(Me.lblReadToMe)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSplash2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Start PDM - Introduction"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblReadToMe As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPrint As System.Windows.Forms.Label
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
