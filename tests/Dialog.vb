Imports System.Reflection
Imports System.Windows.Forms

''' <summary>Drives a form as a user would: keys through its own dialog-key handling, controls by name.</summary>
Friend Module Dialog

    Function Press(ByVal Form As Form, ByVal Keys As Keys) As Boolean
        ' ProcessDialogKey is protected, so it is reached by reflection. Its Boolean result tells
        ' whether the form handled the key.
        Dim method As MethodInfo = Form.GetType().GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return CBool(method.Invoke(Form, New Object() {Keys}))
    End Function

    Function Find(Of T As Control)(ByVal Form As Form, ByVal Name As String) As T
        ' The search goes through nested controls. If no control has the name, taking index 0
        ' throws.
        Return CType(Form.Controls.Find(Name, True)(0), T)
    End Function

    Sub Fill(ByVal Form As Form, ByVal Group_ID As String, ByVal Group_Name As String)
        Find(Of TextBox)(Form, "txtGroup_ID").Text = Group_ID
        Find(Of TextBox)(Form, "txtGroup_Name").Text = Group_Name
    End Sub

    Function ErrorBeside(ByVal Form As Form, ByVal Name As String) As String
        ' The errors are read from ErrorProvider1 on the ucAdd control, keyed by the control they
        ' sit beside.
        Return Find(Of xucGroupAdd26)(Form, "ucAdd").ErrorProvider1.GetError(Find(Of Control)(Form, Name))
    End Function

End Module
