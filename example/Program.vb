' The installer's part: moves folder FROM to TO, and asks through frmMoveDirErr whether to retry when the move fails.
Module Program
    Function Main(args As String()) As Integer
        Do
            Try
                Directory.Move(args(0), args(1))
                Console.WriteLine("Przeniesiono folder do " & Path.GetFullPath(args(1)))
                Return 0
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                Using f As New RenraTo.frmMoveDirErr
                    f.lbl_dirNaz_errFrm.Text = f.lbl_dirNaz_errFrm.Text.Replace("wpisać", Path.GetFullPath(args(0)))
                    f.ShowDialog()
                    If Not f.btnRepeatPressed Then
                        Console.Error.WriteLine("Instalacja przerwana: " & ex.Message)
                        Return 1
                    End If
                End Using
            End Try
        Loop
    End Function
End Module
