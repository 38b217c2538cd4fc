<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMoveDirErr
    Inherits System.Windows.Forms.Form

    'Formularz przesłania metodę dispose, aby wyczyścić listę składników.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wymagane dla projektanta formularzy systemu Windows
    Private components As System.ComponentModel.IContainer

    'UWAGA: następująca procedura jest wymagana przez projektanta formularzy systemu Windows
    'Możesz to edytować przy użyciu projektanta formularzy systemu Windows.  
    'Nie należy edytować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lbl_main_errFrm = New System.Windows.Forms.Label()
        Me.lbl_dirNaz_errFrm = New System.Windows.Forms.Label()
        Me.btn_Exit_errFrm = New System.Windows.Forms.Button()
        Me.btn_PONOW_errFrm = New System.Windows.Forms.Button()
        Me.lbl_info_errFrm = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_main_errFrm
        '
        Me.lbl_main_errFrm.AutoSize = True
        Me.lbl_main_errFrm.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_main_errFrm.ForeColor = System.Drawing.Color.Red
        Me.lbl_main_errFrm.Location = New System.Drawing.Point(15, 12)
        Me.lbl_main_errFrm.Name = "lbl_main_errFrm"
        Me.lbl_main_errFrm.Size = New System.Drawing.Size(232, 22)
        Me.lbl_main_errFrm.TabIndex = 0
        Me.lbl_main_errFrm.Text = "Błąd kopiowania plików."
        '
        'lbl_dirNaz_errFrm
        '
        Me.lbl_dirNaz_errFrm.AutoSize = True
        Me.lbl_dirNaz_errFrm.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lbl_dirNaz_errFrm.Location = New System.Drawing.Point(38, 64)
        Me.lbl_dirNaz_errFrm.MaximumSize = New System.Drawing.Size(490, 45)
        Me.lbl_dirNaz_errFrm.MinimumSize = New System.Drawing.Size(490, 45)
        Me.lbl_dirNaz_errFrm.Name = "lbl_dirNaz_errFrm"
        Me.lbl_dirNaz_errFrm.Size = New System.Drawing.Size(490, 45)
        Me.lbl_dirNaz_errFrm.TabIndex = 1
        Me.lbl_dirNaz_errFrm.Text = "Przy próbie przenoszenia plików wystąpił problem z dostępem do folderu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wpisać"
        '
        'btn_Exit_errFrm
        '
        Me.btn_Exit_errFrm.BackColor = System.Drawing.Color.Transparent
        Me.btn_Exit_errFrm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn_Exit_errFrm.Location = New System.Drawing.Point(359, 175)
        Me.btn_Exit_errFrm.Name = "btn_Exit_errFrm"
        Me.btn_Exit_errFrm.Size = New System.Drawing.Size(198, 30)
        Me.btn_Exit_errFrm.TabIndex = 16
        Me.btn_Exit_errFrm.Text = "PRZERWIJ INSTALACJĘ"
        Me.btn_Exit_errFrm.UseVisualStyleBackColor = False
        '
        'btn_PONOW_errFrm
        '
        Me.btn_PONOW_errFrm.BackColor = System.Drawing.Color.Transparent
        Me.btn_PONOW_errFrm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn_PONOW_errFrm.Location = New System.Drawing.Point(234, 175)
        Me.btn_PONOW_errFrm.Name = "btn_PONOW_errFrm"
        Me.btn_PONOW_errFrm.Size = New System.Drawing.Size(100, 30)
        Me.btn_PONOW_errFrm.TabIndex = 15
        Me.btn_PONOW_errFrm.Text = "PONÓW"
        Me.btn_PONOW_errFrm.UseVisualStyleBackColor = False
        '
        'lbl_info_errFrm
        '
        Me.lbl_info_errFrm.AutoSize = True
        Me.lbl_info_errFrm.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lbl_info_errFrm.Location = New System.Drawing.Point(38, 121)
        Me.lbl_info_errFrm.MaximumSize = New System.Drawing.Size(490, 45)
        Me.lbl_info_errFrm.Name = "lbl_info_errFrm"
        Me.lbl_info_errFrm.Size = New System.Drawing.Size(476, 15)
        Me.lbl_info_errFrm.TabIndex = 17
        Me.lbl_info_errFrm.Text = "Zamknij wszsytkie pliki i programy, które mogą z tej lokalizacji korzytać i klikni" & _
    "j PONÓW."
        '
        'frmMoveDirErr
        '
        Me.AcceptButton = Me.btn_PONOW_errFrm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(569, 217)
        Me.Controls.Add(Me.lbl_info_errFrm)
        Me.Controls.Add(Me.btn_PONOW_errFrm)
        Me.Controls.Add(Me.btn_Exit_errFrm)
        Me.Controls.Add(Me.lbl_dirNaz_errFrm)
        Me.Controls.Add(Me.lbl_main_errFrm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMoveDirErr"
        Me.Text = "GekOn - zablokowany dostęp do folderu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbl_main_errFrm As Label
    Friend WithEvents lbl_dirNaz_errFrm As Label
    Friend WithEvents btn_Exit_errFrm As Button
    Friend WithEvents btn_PONOW_errFrm As Button
    Friend WithEvents lbl_info_errFrm As Label
End Class
