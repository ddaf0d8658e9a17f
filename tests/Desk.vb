<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Takes the place of Mono's web engine behind one WebBrowser, which has none here, and keeps the
''' address that the browser was last sent to.
''' </summary>
Friend Class AddressRecorder
    Inherits RealProxy

    Private Shared ReadOnly WebHost As FieldInfo = GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)

    Public Address As String
    Private ReadOnly owner As AddressRecorder

    Private Sub New(type As Type, owner As AddressRecorder)
        MyBase.New(type)
        Me.owner = owner
    End Sub

    Public Shared Function Attach(browser As WebBrowser) As AddressRecorder
        Dim host As New AddressRecorder(WebHost.FieldType, Nothing)
        WebHost.SetValue(browser, host.GetTransparentProxy())
        Return host
    End Function

    Public Overrides Function Invoke(message As IMessage) As IMessage
        Dim methodCall = CType(message, IMethodCallMessage)
        Dim method = CType(methodCall.MethodBase, MethodInfo)
        Dim result As Object = Nothing
        If method.Name = "get_Navigation" Then
            result = New AddressRecorder(method.ReturnType, Me).GetTransparentProxy()
        ElseIf method.Name = "Go" Then
            owner.Address = CStr(methodCall.Args(0))
        ElseIf method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
            result = Activator.CreateInstance(method.ReturnType)
        End If
        Return New ReturnMessage(result, Nothing, 0, methodCall.LogicalCallContext, methodCall)
    End Function
End Class

Friend Module Desk

    ''' <summary>
    ''' Shows the button's form, clicks the button and closes the modal window that the click opens.
    ''' Returns that window's class, then the address WorkBench was sent to or the message's text.
    ''' </summary>
    Function Press(button As Button) As String
        Dim host = AddressRecorder.Attach(My.Forms.WorkBench.WebBrowser1)
        Dim opened As Form = Nothing
        Dim closer As EventHandler =
            Sub()
                Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If modal Is Nothing Then Return
                If opened Is Nothing Then opened = modal
                modal.Close()
            End Sub
        button.FindForm().Show()
        AddHandler Application.Idle, closer
        Try
            button.PerformClick()
        Finally
            RemoveHandler Application.Idle, closer
        End Try
        If opened Is Nothing Then Return "nothing"
        Dim text = opened.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(opened)
        Return (opened.GetType().Name & " " & host.Address & text).TrimEnd()
    End Function

End Module
