''' <summary>
''' Tests the move-error dialog by showing it modally and clicking its buttons from a timer, since
''' ShowDialog blocks until the form closes. Show returns the reason given by the first FormClosing
''' event. Several tests show the same instance twice, so state left by one showing, such as the
''' abort warning, carries into the next.
''' </summary>
Public Class FrmMoveDirErrTests
    ' Shows the dialog modally, as an installer does, clicks the buttons, closes it if it is still open,
    ' and tells why it was closed first.
    Private Function Show(f As RenraTo.frmMoveDirErr, ParamArray clicks As Button()) As CloseReason
        ' Nullable so that only the first close is recorded, because a button that closes the form
        ' and the later Close can both raise FormClosing.
        Dim reason As CloseReason? = Nothing
        Dim closing As FormClosingEventHandler = Sub(s, e) If reason Is Nothing Then reason = e.CloseReason
        ' Ticks run on the dialog's modal message loop, so the clicks happen only after ShowDialog
        ' has shown the form.
        Dim t As New Timer With {.Interval = 1}
        AddHandler t.Tick, Sub(s, e)
                               t.Stop()
                               For Each b In clicks
                                   b.PerformClick()
                               Next
                               ' Makes ShowDialog return even when no click closed the form.
                               f.Close()
                           End Sub
        AddHandler f.FormClosing, closing
        t.Start()
        f.ShowDialog()
        ' Removed so a later showing of the same form isn't recorded by this handler.
        RemoveHandler f.FormClosing, closing
        Return reason.Value
    End Function

    <Fact>
    Public Sub ShowsTheDialogWithRetryAsItsEnterButton()
        Using f As New RenraTo.frmMoveDirErr
            Show(f)
            ' Enter presses the focused button, else the AcceptButton.
            Assert.Same(f.btn_PONOW_errFrm, f.AcceptButton)
            Assert.Same(f.btn_PONOW_errFrm, f.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub RetryClosesTheDialogAndAsksForARetry()
        Using f As New RenraTo.frmMoveDirErr
            Show(f, f.btn_PONOW_errFrm)
            Assert.True(f.btnRepeatPressed)
        End Using
    End Sub

    <Fact>
    Public Sub AbortWarnsOnceThenQuitsTheApplication()
        Using f As New RenraTo.frmMoveDirErr
            Assert.Equal(CloseReason.UserClosing, Show(f, f.btn_Exit_errFrm))
            Assert.Equal(RenraTo.My.Resources.Statements.String99, f.lbl_info_errFrm.Text)
            Assert.Equal(Drawing.Color.Red, f.lbl_info_errFrm.ForeColor)
            Assert.True(f.lbl_info_errFrm.Font.Bold)
            ' The first click left the warning set, so this click ends with an ApplicationExitCall
            ' close.
            Assert.Equal(CloseReason.ApplicationExitCall, Show(f, f.btn_Exit_errFrm))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingOtherwiseMeansNoRetry()
        Using f As New RenraTo.frmMoveDirErr
            Show(f)
            Assert.False(f.btnRepeatPressed)
        End Using
    End Sub

    <Fact>
    Public Sub RetryAfterAFirstAbortClickResetsTheWarning()
        Using f As New RenraTo.frmMoveDirErr
            Show(f, f.btn_Exit_errFrm, f.btn_PONOW_errFrm)
            ' UserClosing again shows that the retry click cleared the warning.
            Assert.Equal(CloseReason.UserClosing, Show(f, f.btn_Exit_errFrm))
        End Using
    End Sub
End Class
