''' <summary>
''' Gates use of the program on license acceptance: the agree button closes the form only when the
''' agree box is checked, optionally saving DisableEULA, and any close without that box checked ends
''' the program.
''' </summary>
Public Class frmEULA
    ''' <summary>
    ''' Exit the program if the user clicks on the Exit Button
    ''' </summary>
    Private Sub btnEULADisagree_Click(sender As Object, e As EventArgs) Handles btnEULADisagree.Click
        End
    End Sub

    Private Sub btnEULAAgree_Click(sender As Object, e As EventArgs) Handles btnEULAAgree.Click
        If chkEULAAgree.Checked = False Then
            MsgBox("You must check the Agree checkbox stating you understand and agree with the terms and conditions to use this product.", MsgBoxStyle.Critical, "Agree checkbox must be checked")
            Exit Sub
        Else
            If chkDisableEULA.Checked = True Then
                My.Settings.DisableEULA = True
                My.Settings.Save()
            End If
            ' This raises FormClosing, which lets the form close because the box is checked.
            Me.Close()
        End If

    End Sub

    Private Sub frmEULA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This also covers closing the window without a button, such as from the title bar.
        If chkEULAAgree.Checked = False Then

            End
        End If
    End Sub
End Class
