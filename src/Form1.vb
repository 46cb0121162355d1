''' <summary>
''' Two independent converters share this form. In each one, TextChanged converts live, Leave
''' range-checks and reformats, and GotFocus or Click saves the value to restore.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Last value parsed from its box, expected in 0 to 1.
    ''' </summary>
    Public KR_In As Decimal = 0
    Public KG_In As Decimal = 0
    Public KB_In As Decimal = 0
    ''' <summary>
    ''' Value saved on focus or click and restored by Leave when the entry is out of range.
    ''' </summary>
    Public KR_tmp As Decimal
    Public KG_tmp As Decimal
    Public KB_tmp As Decimal
    Public KR_str As String
    Public KG_str As String
    Public KB_str As String
    ''' <summary>
    ''' KR_In × 255, rounded to a whole number.
    ''' </summary>
    Public R_Out As Long = 0
    Public G_Out As Long = 0
    Public B_Out As Long = 0
    ''' <summary>
    ''' Last whole number parsed from its box, expected in 0 to 255.
    ''' </summary>
    Public R_In As Integer = 0
    Public G_In As Integer = 0
    Public B_In As Integer = 0
    Public R_tmp As Integer
    Public G_tmp As Integer
    Public B_tmp As Integer
    ''' <summary>
    ''' R_In / 255, shown with six decimals.
    ''' </summary>
    Public KR_Out As Decimal = 0
    Public KG_Out As Decimal = 0
    Public KB_Out As Decimal = 0
    ''' <summary>
    ''' Three channel values and a constant 1, separated by spaces.
    ''' </summary>
    Public KRGB_Out As String = "0.000000   0.000000   0.000000   1"

    ''' <summary>
    ''' Setting each Text here fires the matching TextChanged handler whenever the text changes, so
    ''' the output boxes are filled by the same code used while typing.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initialize the display screens with formatted starting values:
        txt_KR_In.Text = KR_In.ToString("0.000000")
        txt_KG_In.Text = KG_In.ToString("0.000000")
        txt_KB_In.Text = KB_In.ToString("0.000000")

        txt_R_Out.Text = R_Out.ToString("0")
        txt_G_Out.Text = G_Out.ToString("0")
        txt_B_Out.Text = B_Out.ToString("0")

        txt_R_In.Text = R_In.ToString("0")
        txt_G_In.Text = G_In.ToString("0")
        txt_B_In.Text = B_In.ToString("0")

        KRGB_Out = KR_Out.ToString("0.000000") + "   " + KG_Out.ToString("0.000000") + "   " + KB_Out.ToString("0.000000") + "   1"
        txt_KRGB_Out.Text = KRGB_Out

    End Sub

#Region "KR_In Textbox Control Specifications"

    ''' <summary>
    ''' Captures the text as it stood on entering the box, and Leave restores it if the new value
    ''' falls outside 0 to 1.
    ''' </summary>
    Private Sub txt_KR_In_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KR_In.GotFocus
        'Select all the text and make it blue when the
        'TextBox Control receives focus.
        txt_KR_In.SelectAll()

        'Saves previous value for use with false inputs:
        KR_tmp = Val(txt_KR_In.Text)
    End Sub

    ''' <summary>
    ''' Also captures on click, so the restore value is the text at the moment of the click, as long
    ''' as that text is in range.
    ''' </summary>
    Private Sub txt_KR_In_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KR_In.Click
        'Select all the text and make it blue when the
        'TextBox Control receives a click.
        txt_KR_In.SelectAll()

        'Saves previous value for use with false inputs, unless it is one itself:
        If Val(txt_KR_In.Text) >= 0 And Val(txt_KR_In.Text) <= 1 Then
            KR_tmp = Val(txt_KR_In.Text)
        End If

    End Sub

    Private Sub txt_KR_In_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_KR_In.KeyPress
        Dim ValidString As String = "0123456789." & vbBack
        ' IndexOf returns -1 for any character outside the list, and Handled = True drops that
        ' keystroke. Values made only of allowed characters, such as 2.5, still rely on the range
        ' check in Leave.
        If ValidString.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Val reads only the leading number and gives 0 for empty text, so "0.5.5" counts as 0.5.
    ''' Assigning the Double product to a Long rounds half to even: 0.5 gives 127.5, shown as
    ''' 128, and 0.7 gives 178.5, shown as 178.
    ''' </summary>
    Private Sub txt_KR_In_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KR_In.TextChanged
        'Parse new round values, store and display on screen:
        R_Out = Val(txt_KR_In.Text) * 255
        txt_R_Out.Text = R_Out.ToString("0")
        KR_In = Val(txt_KR_In.Text)

    End Sub

    ''' <summary>
    ''' Runs after TextChanged has already stored KR_In, so the check sees the typed value. A blank
    ''' box parses as 0, which is in range, so it becomes 0.000000 rather than being reverted.
    ''' </summary>
    Private Sub txt_KR_In_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KR_In.Leave
        'Don't allow the TextBox Control to be blank or have non-numbers:
        'and only allow values between 0 and 1:
        If KR_In > 1 Or KR_In < 0 Then
            ' Restoring the saved value is enough, because writing the formatted text next fires
            ' TextChanged again, which recomputes R_Out and KR_In from the restored value.
            KR_In = KR_tmp
        End If

        'Update the value to meet display specs and store the value:
        txt_KR_In.Text = KR_In.ToString("0.000000")
        
    End Sub
#End Region

#Region "KG_In Textbox Control Specifications"

    Private Sub txt_KG_In_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KG_In.GotFocus
        'Select all the text and make it blue when the
        'TextBox Control receives focus.
        txt_KG_In.SelectAll()

        'Saves previous value for use with false inputs:
        KG_tmp = Val(txt_KG_In.Text)
    End Sub

    Private Sub txt_KG_In_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KG_In.Click
        'Select all the text and make it blue when the
        'TextBox Control receives a click.
        txt_KG_In.SelectAll()

        'Saves previous value for use with false inputs, unless it is one itself:
        If Val(txt_KG_In.Text) >= 0 And Val(txt_KG_In.Text) <= 1 Then
            KG_tmp = Val(txt_KG_In.Text)
        End If
    End Sub

    Private Sub txt_KG_In_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_KG_In.KeyPress
        Dim ValidString As String = "0123456789." & vbBack
        If ValidString.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same conversion as the red box: G_Out is KG_In × 255 rounded to a whole number.
    ''' </summary>
    Private Sub txt_KG_In_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KG_In.TextChanged
        'Parse new round values, store and display on screen:
        G_Out = Val(txt_KG_In.Text) * 255
        txt_G_Out.Text = G_Out.ToString("0")
        KG_In = Val(txt_KG_In.Text)
    End Sub

    ''' <summary>
    ''' Same check as the red box: values above 1 revert to KG_tmp, and re-setting the text
    ''' recomputes G_Out.
    ''' </summary>
    Private Sub txt_KG_In_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KG_In.Leave
        'Don't allow the TextBox Control to be blank or have non-numbers:
        'and only allow values between 0 and 1:
        If KG_In > 1 Or KG_In < 0 Then
            KG_In = KG_tmp
        End If

        'Update the value to meet display specs and store the value:
        txt_KG_In.Text = KG_In.ToString("0.000000")
    End Sub
#End Region

#Region "KB_In Textbox Control Specifications"

    Private Sub txt_KB_In_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KB_In.GotFocus
        'Select all the text and make it blue when the
        'TextBox Control receives focus.
        txt_KB_In.SelectAll()

        'Saves previous value for use with false inputs:
        KB_tmp = Val(txt_KB_In.Text)
    End Sub

    Private Sub txt_KB_In_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KB_In.Click
        'Select all the text and make it blue when the
        'TextBox Control receives a click.
        txt_KB_In.SelectAll()

        'Saves previous value for use with false inputs, unless it is one itself:
        If Val(txt_KB_In.Text) >= 0 And Val(txt_KB_In.Text) <= 1 Then
            KB_tmp = Val(txt_KB_In.Text)
        End If
    End Sub

    Private Sub txt_KB_In_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_KB_In.KeyPress
        Dim ValidString As String = "0123456789." & vbBack
        If ValidString.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same conversion as the red box: B_Out is KB_In × 255 rounded to a whole number.
    ''' </summary>
    Private Sub txt_KB_In_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KB_In.TextChanged
        'Parse new round values, store and display on screen:
        B_Out = Val(txt_KB_In.Text) * 255
        txt_B_Out.Text = B_Out.ToString("0")
        KB_In = Val(txt_KB_In.Text)
    End Sub

    ''' <summary>
    ''' Same check as the red box: values above 1 revert to KB_tmp, and re-setting the text
    ''' recomputes B_Out.
    ''' </summary>
    Private Sub txt_KB_In_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txt_KB_In.Leave
        'Don't allow the TextBox Control to be blank or have non-numbers:
        'and only allow values between 0 and 1:
        If KB_In > 1 Or KB_In < 0 Then
            KB_In = KB_tmp
        End If

        'Update the value to meet display specs and store the value:
        txt_KB_In.Text = KB_In.ToString("0.000000")
    End Sub
#End Region

#Region "R_In Textbox Control Specifications"

    Private Sub txt_R_In_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt_R_In.GotFocus
        'Select all the text and make it blue when the
        'TextBox Control receives focus.
        txt_R_In.SelectAll()

        'Saves previous value for use with false inputs:
        R_tmp = Val(txt_R_In.Text)
    End Sub

    Private Sub txt_R_In_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txt_R_In.Click
        'Select all the text and make it blue when the
        'TextBox Control receives a click.
        txt_R_In.SelectAll()

        'Saves previous value for use with false inputs, unless it is one itself:
        If Val(txt_R_In.Text) >= 0 And Val(txt_R_In.Text) <= 255 Then
            R_tmp = Val(txt_R_In.Text)
        End If

    End Sub

    Private Sub txt_R_In_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_R_In.KeyPress
        ' No decimal point is listed, so only whole numbers can be typed in the RGB boxes.
        Dim ValidString As String = "0123456789" & vbBack
        If ValidString.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_R_In_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_R_In.TextChanged
        'Parse new round values, store and display on screen:
        KR_Out = Val(txt_R_In.Text) / 255
        ' Rebuilt from all three stored outputs so the other channels keep their last values. For
        ' example, 128 / 255 = 0.50196078..., shown as 0.501961. The trailing 1 is fixed.
        KRGB_Out = KR_Out.ToString("0.000000") + "   " + KG_Out.ToString("0.000000") + "   " + KB_Out.ToString("0.000000") + "   1"
        txt_KRGB_Out.Text = KRGB_Out
        R_In = Val(txt_R_In.Text)
    End Sub

    ''' <summary>
    ''' Accepts 0 to 255. For example, 300 is replaced by the value saved on focus or click.
    ''' </summary>
    Private Sub txt_R_In_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txt_R_In.Leave
        'Don't allow the TextBox Control to be blank or have non-numbers:
        'and only allow values between 0 and 255:
        If R_In > 255 Or R_In < 0 Then
            R_In = R_tmp
        End If

        'Update the value to meet display specs and store the value:
        txt_R_In.Text = R_In.ToString("0")
        
    End Sub

#End Region

#Region "G_In Textbox Control Specifications"

    Private Sub txt_G_In_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt_G_In.GotFocus
        'Select all the text and make it blue when the
        'TextBox Control receives focus.
        txt_G_In.SelectAll()

        'Saves previous value for use with false inputs:
        G_tmp = Val(txt_G_In.Text)
    End Sub

    Private Sub txt_G_In_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txt_G_In.Click
        'Select all the text and make it blue when the
        'TextBox Control receives a click.
        txt_G_In.SelectAll()

        'Saves previous value for use with false inputs, unless it is one itself:
        If Val(txt_G_In.Text) >= 0 And Val(txt_G_In.Text) <= 255 Then
            G_tmp = Val(txt_G_In.Text)
        End If
    End Sub

    Private Sub txt_G_In_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_G_In.KeyPress
        Dim ValidString As String = "0123456789" & vbBack
        If ValidString.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same conversion as the red box, writing KG_Out and rebuilding the full string.
    ''' </summary>
    Private Sub txt_G_In_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_G_In.TextChanged
        'Parse new round values, store and display on screen:
        KG_Out = Val(txt_G_In.Text) / 255
        KRGB_Out = KR_Out.ToString("0.000000") + "   " + KG_Out.ToString("0.000000") + "   " + KB_Out.ToString("0.000000") + "   1"
        txt_KRGB_Out.Text = KRGB_Out
        G_In = Val(txt_G_In.Text)
    End Sub

    ''' <summary>
    ''' Same range check as the red box, restoring G_tmp.
    ''' </summary>
    Private Sub txt_G_In_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txt_G_In.Leave
        'Don't allow the TextBox Control to be blank or have non-numbers:
        'and only allow values between 0 and 255:
        If G_In > 255 Or G_In < 0 Then
            G_In = G_tmp
        End If

        'Update the value to meet display specs and store the value:
        txt_G_In.Text = G_In.ToString("0")
        
    End Sub
#End Region

#Region "B_In Textbox Control Specifications"

    Private Sub txt_B_In_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt_B_In.GotFocus
        'Select all the text and make it blue when the
        'TextBox Control receives focus.
        txt_B_In.SelectAll()

        'Saves previous value for use with false inputs:
        B_tmp = Val(txt_B_In.Text)
    End Sub

    Private Sub txt_B_In_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txt_B_In.Click
        'Select all the text and make it blue when the
        'TextBox Control receives a click.
        txt_B_In.SelectAll()

        'Saves previous value for use with false inputs, unless it is one itself:
        If Val(txt_B_In.Text) >= 0 And Val(txt_B_In.Text) <= 255 Then
            B_tmp = Val(txt_B_In.Text)
        End If
    End Sub


    Private Sub txt_B_In_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_B_In.KeyPress
        Dim ValidString As String = "0123456789" & vbBack
        If ValidString.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the string from all three stored outputs so the red and green values are kept.
    ''' </summary>
    Private Sub txt_B_In_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_B_In.TextChanged
        'Parse new round values, store and display on screen:
        KB_Out = Val(txt_B_In.Text) / 255
        KRGB_Out = KR_Out.ToString("0.000000") + "   " + KG_Out.ToString("0.000000") + "   " + KB_Out.ToString("0.000000") + "   1"
        txt_KRGB_Out.Text = KRGB_Out
        B_In = Val(txt_B_In.Text)
    End Sub

    ''' <summary>
    ''' Same range check as the red box, restoring B_tmp.
    ''' </summary>
    Private Sub txt_B_In_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txt_B_In.Leave

        'Don't allow the TextBox Control to be blank or have non-numbers:
        'and only allow values between 0 and 255:
        If B_In > 255 Or B_In < 0 Then
            B_In = B_tmp
        End If

        'Update the value to meet display specs and store the value:
        txt_B_In.Text = B_In.ToString("0")
    End Sub
#End Region

    Private Sub btn_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_About.Click
        'Display an informational message about the app:
        MsgBox("This app was developed as a quick and easy way for Poser and Daz Studio users to convert back-and-forth between RGB values and Kd/Ka/Ks values.  If you haven't already guessed, the title 'das RGB' is a play on words using the Germanic 'das' meaning 'the' as a representation of the symbols for Diffuse (d), Ambient (a) and Specular (s)." & vbCr & vbCr & "'das RGB' is an original and copyrighted work of the artist Zephyr (Alex Sample).  Copyright (c) 2011, Zephyr. All Rights Reserved.", MsgBoxStyle.OkOnly, "ABOUT --- das RGB, Color Converter")

    End Sub

    Private Sub btn_License_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_License.Click
        'Display an informational message with the license information:
        MsgBox("This product is licensed for both commercial and personal use.  Please give credits to the artist Zephyr and possible/practical please provide a link the URL for Brightfield shown below." & vbCr & vbCr & "Users MAY share, copy and distribute unmodified copies of the das RGB color converter application to others by any legally acceptable means but at no cost whatsoever to the recipient (including, but not limited to, transfer, duplication, downloading or media reproduction like CD/DVD/BluRay)." & vbCr & vbCr & "Users MAY NOT reverse engineer, modify or create derivatives of this app." & vbCr & vbCr & "Visit www.BRIGHTFIELD.example for many other interesting and useful products.", MsgBoxStyle.OkOnly, "LICENSE --- das RGB, Color Converter")

    End Sub

    Private Sub btn_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Reset.Click
        'Reinitialize the input fields to Zero displays and clear all other data:
        KR_In = 0
        KG_In = 0
        KB_In = 0
        txt_KR_In.Text = KR_In.ToString("0.000000")
        txt_KG_In.Text = KG_In.ToString("0.000000")
        txt_KB_In.Text = KB_In.ToString("0.000000")
        ' R_Out, G_Out and B_Out are never zeroed here. They read 0 only because setting the K
        ' text boxes above fires their TextChanged handlers, which recompute them first.
        txt_R_Out.Text = R_Out.ToString("0")
        txt_G_Out.Text = G_Out.ToString("0")
        txt_B_Out.Text = B_Out.ToString("0")

        R_In = 0
        G_In = 0
        B_In = 0
        txt_R_In.Text = R_In.ToString("0")
        txt_G_In.Text = G_In.ToString("0")
        txt_B_In.Text = B_In.ToString("0")

        ' In the same way, the TextChanged handlers of the R, G and B boxes above have just reset
        ' KR_Out, KG_Out and KB_Out to 0, so this string reads all zeros.
        KRGB_Out = KR_Out.ToString("0.000000") + "   " + KG_Out.ToString("0.000000") + "   " + KB_Out.ToString("0.000000") + "   1"
        txt_KRGB_Out.Text = KRGB_Out

    End Sub

End Class
