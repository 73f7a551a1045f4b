' The program keeps its state in shared globals (GlobalV, default form instances): the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestForms
    ' The program's default instance of a form (My.Forms.X), which the program's modules use.
    Function Standardinstanz(Of T As Form)() As T
        Dim forms = GetType(Frm_Main).Assembly.GetType("My.MyProject").GetProperty("Forms", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    ' Closes each message box shown modal on this thread until the returned timer is disposed.
    Function CloseMessageBoxes() As IDisposable
        Dim t As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each box In Application.OpenForms.Cast(Of Form).Where(Function(fm) fm.Modal).ToArray()
                                   box.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function
End Module
