' The program keeps its state in shared globals (GlobalV, default form instances): the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestForms
    ' The program's default instance of a form (My.Forms.X), which the program's modules use.
    Function Standardinstanz(Of T As Form)() As T
        Dim forms = GetType(Frm_Main).Assembly.GetType("My.MyProject").GetProperty("Forms", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function
End Module
