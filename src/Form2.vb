''' <summary>
''' A selection form with eleven radio buttons and two buttons. Whenever any radio button's checked
''' state changes, ell enables both buttons only if some option is checked. Either button copies the
''' checked option's Text into Form1.hanyascsekd, shows Form1, hides this form, then calls Form1.k1
''' or Form1.k2. The value must be copied before k1 or k2 is called. Pressing Escape while this form
''' or any of its controls has focus ends the whole application.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any runtime error jumps straight to the hiba label, so the remaining steps are silently
        ' skipped. For example, if Form1.Show fails, this form stays visible and k1 is never
        ' called.
        On Error GoTo hiba
        ' This runs first so that Form1.hanyascsekd already holds the chosen option's text when k1
        ' is called below.
        ell1()
        Form1.Show()
        Me.Hide()
        ' By this point Form1 is visible and this form is hidden, so k1 runs with Form1 on screen.
        Form1.k1()
' Both normal completion and any error end here, with nothing reported.
hiba:
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo hiba
        ell1()
        Form1.Show()
        Me.Hide()
        ' This is the same sequence as Button1, except that it finishes with Form1.k2 instead of
        ' k1.
        Form1.k2()
hiba:
    End Sub

    Private Sub Form2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' End stops the application at once, without the usual closing of forms. Each button and
        ' radio button repeats this check in its own KeyDown handler, so Escape works wherever the
        ' focus is.
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Showing and then hiding Form1 makes it load once while this form loads, yet leaves it
        ' invisible until a button is pressed.
        Form1.Show()
        Form1.Hide()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ell()
    End Sub
    ''' <summary>
    ''' Scratch flag that ell rebuilds on every call; nothing outside ell reads it.
    ''' </summary>
    Dim k As Boolean
    ''' <summary>
    ''' Called from every radio button's CheckedChanged handler. It sets k if any of the eleven
    ''' options is checked, then enables or disables both buttons together. This keeps ell1 from
    ''' being reached when nothing is selected.
    ''' </summary>
    Private Sub ell()
        k = False
        If RadioButton1.Checked = True Then : k = True : End If
        If RadioButton2.Checked = True Then : k = True : End If
        If RadioButton3.Checked = True Then : k = True : End If
        If RadioButton4.Checked = True Then : k = True : End If
        If RadioButton5.Checked = True Then : k = True : End If
        If RadioButton6.Checked = True Then : k = True : End If
        If RadioButton7.Checked = True Then : k = True : End If
        If RadioButton8.Checked = True Then : k = True : End If
        If RadioButton9.Checked = True Then : k = True : End If
        If RadioButton10.Checked = True Then : k = True : End If
        If RadioButton11.Checked = True Then : k = True : End If
        ' For example, with no option checked k stays False and both buttons are disabled. With
        ' RadioButton4 checked, k becomes True and both are enabled.
        If k = True Then
            Button1.Enabled = True
            Button2.Enabled = True
        Else
            Button1.Enabled = False
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order from 1 to 11 and each match overwrites the last. If several options
    ''' were checked, the highest-numbered one wins. If none is checked, hanyascsekd keeps whatever
    ''' value it had before.
    ''' </summary>
    Private Sub ell1()
        If RadioButton1.Checked = True Then : Form1.hanyascsekd = RadioButton1.Text : End If
        If RadioButton2.Checked = True Then : Form1.hanyascsekd = RadioButton2.Text : End If
        If RadioButton3.Checked = True Then : Form1.hanyascsekd = RadioButton3.Text : End If
        If RadioButton4.Checked = True Then : Form1.hanyascsekd = RadioButton4.Text : End If
        If RadioButton5.Checked = True Then : Form1.hanyascsekd = RadioButton5.Text : End If
        If RadioButton6.Checked = True Then : Form1.hanyascsekd = RadioButton6.Text : End If
        If RadioButton7.Checked = True Then : Form1.hanyascsekd = RadioButton7.Text : End If
        If RadioButton8.Checked = True Then : Form1.hanyascsekd = RadioButton8.Text : End If
        If RadioButton9.Checked = True Then : Form1.hanyascsekd = RadioButton9.Text : End If
        If RadioButton10.Checked = True Then : Form1.hanyascsekd = RadioButton10.Text : End If
        If RadioButton11.Checked = True Then : Form1.hanyascsekd = RadioButton11.Text : End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ell()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ell()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ell()
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ell()
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        ell()
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ell()
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ell()
    End Sub

    ''' <summary>
    ''' Escape handlers like this one are attached to each button and radio button. Keep them in
    ''' step when controls are added.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton1.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton2.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton4.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton3.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton8.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton7.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton6.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton5.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        ell()
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        ell()
    End Sub

    Private Sub RadioButton9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton9.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub RadioButton10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton10.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub

    ''' <summary>
    ''' RadioButton11 takes part in enabling the buttons just like the other options.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        ell()
    End Sub

    ''' <summary>
    ''' This is the last of the per-control Escape handlers and behaves like the others.
    ''' </summary>
    Private Sub RadioButton11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton11.KeyDown
        If e.KeyValue = Keys.Escape Then End
    End Sub
End Class
