' Lets the user pick a college picture, with spoken prompts through Form1.speak, and then hands
' control to Form1 beside the splash screen. Only picCCC5 loads an image. It puts a resource image
' into Form1's PictureBox1, sets Form1.cntSkin to 21, calls FrmArtModule.Skin, then positions and
' shows Form1 and closes this form. The other eleven pictures only speak an apology and leave this
' form open. Skip shows Form1 with whatever image it already holds. Clicks on the labels or the
' form background send focus back to the splash screen while it is visible.
Imports System.Environment
Imports Microsoft.VisualBasic.FileIO
Imports System.Resources

Public Class frmCCC
    Private Sub frmCCC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Form1.speak("Connecticut Community Colleges, Start PDM program. Select a college to begin, or click skip to load your last custom image selected.")
    End Sub

    Private Sub picCCC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC1.Click

        Call MCConly()

    End Sub
    ''' <summary>
    ''' Shared by eleven picture handlers; it leaves this form open so another choice can still be
    ''' made.
    ''' </summary>
    Private Sub MCConly()
        Form1.speak("Sorry, MCC is the only college available at this time.")
        ' Focus returns to the splash screen, not to this form, even though this form stays open.
        frmSplashScreen.Focus()
    End Sub

    Private Sub picCCC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC2.Click

        Call MCConly()
    End Sub

    Private Sub picCCC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC3.Click
        Call MCConly()
    End Sub

    Private Sub picCCC4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC4.Click
        Call MCConly()
    End Sub

    Private Sub picCCC5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC5.Click

        Form1.speak("Loading Manchester Community College image.")
        ' The image and cntSkin are both assigned before FrmArtModule.Skin runs, so that call sees
        ' the new values.
        Form1.PictureBox1.Image = My.Resources.Manchester()
        Form1.cntSkin = 21

        FrmArtModule.Skin()

        ' Form1 is placed and shown before this form closes, so a Form1 is already on screen when
        ' the picker disappears.
        Call moveImageUpperRight()
        Me.Close()
        frmSplashScreen.Focus()

    End Sub
    ''' <summary>
    ''' Puts Form1's left edge 32 pixels inside the splash screen's right edge and 16 pixels below
    ''' its top. For example, a splash at Left 100, Top 50, Width 400 gives Form1 Left 468 and Top
    ''' 66. Form1 then extends past the splash screen's right side by its own width less 32. The
    ''' position is set before Show, so Form1 first appears at that spot.
    ''' </summary>
    Sub moveImageUpperRight()

        ' Move Form1 to upper right corner of splash screen.
        Form1.Left = frmSplashScreen.Left + frmSplashScreen.Width - 32
        Form1.Top = frmSplashScreen.Top + 16
        Form1.Show()

    End Sub

    Private Sub picCCC6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC6.Click
        Call MCConly()
    End Sub

    Private Sub picCCC7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC7.Click
        Call MCConly()
    End Sub

    Private Sub picCCC8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC8.Click
        Call MCConly()
    End Sub

    Private Sub picCCC9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC9.Click
        Call MCConly()
    End Sub

    Private Sub picCCC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC10.Click
        Call MCConly()
    End Sub

    Private Sub picCCC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC11.Click
        Call MCConly()
    End Sub

    Private Sub picCCC12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCCC12.Click
        Call MCConly()
    End Sub

    ''' <summary>
    ''' Skip does the same closing steps as picCCC5 but changes neither the image nor cntSkin. Form1
    ''' keeps whatever it held before this form opened.
    ''' </summary>
    Private Sub lblSKIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSKIP.Click

        Call moveImageUpperRight()
        Me.Close()
        frmSplashScreen.Focus()

    End Sub

  
    ''' <summary>
    ''' The Visible check avoids focusing the splash screen after it has been hidden. In that case
    ''' the click does nothing.
    ''' </summary>
    Private Sub frmCCC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

   
    ''' <summary>
    ''' Each label handler repeats the form-click behaviour, so a click on any text returns focus to
    ''' the splash screen in the same way.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same visible-guarded focus return as the other label handlers. A new label needs its own
    ''' handler like this one to behave the same way.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
    End Sub

   
End Class
