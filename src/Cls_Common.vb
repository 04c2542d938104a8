''' <summary>
''' Frm_Main calls CheckMinimized(form) just before it sets up and shows a default-instance form, so a
''' form that is already open but minimised comes back instead of staying on the task bar.
''' </summary>
Public Module Cls_Common
    ''' <summary>
    ''' A minimised form is restored; an open form is brought to the front. A form that has not been
    ''' shown yet is left alone: the caller shows it after setting its fields.
    ''' </summary>
    Public Sub CheckMinimized(ByVal form As Form)
        If form Is Nothing OrElse form.IsDisposed Then Exit Sub
        If form.WindowState = FormWindowState.Minimized Then
            form.WindowState = FormWindowState.Normal
        End If
        If form.Visible Then
            form.BringToFront()
            form.Activate()
        End If
    End Sub
End Module
