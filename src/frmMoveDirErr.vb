''' <summary>
''' Error dialog with two choices: the retry button sets btnRepeatPressed and closes the form, while
''' exit needs two clicks, the first turning the info label into a red bold warning and the second
''' ending the application.
''' </summary>
Public Class frmMoveDirErr
    Public btnRepeatPressed As Boolean
    Dim glbExitBtnClicked As Boolean
    Private Sub btn_PONOW_errFrm_Click(sender As Object, e As EventArgs) Handles btn_PONOW_errFrm.Click
        btnRepeatPressed = True
        glbExitBtnClicked = False
        Me.Close()
    End Sub

    Private Sub btn_Exit_errFrm_Click(sender As Object, e As EventArgs) Handles btn_Exit_errFrm.Click
        If glbExitBtnClicked = True Then
            Application.Exit()
        Else
            ' Arms the second click; this flag stays set until the retry button clears it.
            glbExitBtnClicked = True
            lbl_info_errFrm.Text = My.Resources.Statements.String99
            lbl_info_errFrm.ForeColor = Drawing.Color.Red
            lbl_info_errFrm.Font = New Font(lbl_info_errFrm.Font, FontStyle.Bold)
        End If
    End Sub
End Class
