' The forms are driven one test at a time, as one user drives one window.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module FormDriver
    Function ShownForm1() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Raises a control's Click as a mouse click does. It reaches the controls in the hidden group
    ''' boxes too, which no mouse can.
    ''' </summary>
    Sub ClickOn(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub
End Module
