Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own default form instances. Each test starts from new forms, and
''' OnClick, OnTick and OnKeyDown raise the events that a user, a timer or a key would.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend ReadOnly F As Global.strbctrl_8.My.MyProject.MyForms = Global.strbctrl_8.My.MyProject.Forms

    Protected Shared Sub Raise(ByVal target As Object, ByVal name As String, Optional ByVal args As EventArgs = Nothing)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {If(args, EventArgs.Empty).GetType()}, Nothing).Invoke(target, New Object() {If(args, EventArgs.Empty)})
    End Sub

    Protected Shared Sub Click(ByVal target As Object)
        Raise(target, "OnClick")
    End Sub

    Protected Shared Sub Tick(ByVal timer As Timer)
        Raise(timer, "OnTick")
    End Sub

    ''' <summary>
    ''' Clicks a target that opens a modal dialog, and cancels the dialog as its Cancel button would.
    ''' </summary>
    Protected Shared Sub ClickAndCancel(ByVal target As Object)
        Using cancel As New Timer With {.Interval = 100}
            AddHandler cancel.Tick, Sub()
                                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If open.Modal Then open.DialogResult = DialogResult.Cancel
                                        Next
                                    End Sub
            cancel.Start()
            Click(target)
        End Using
    End Sub

    Protected Shared ReadOnly Second As Rectangle = Screen.AllScreens(1).Bounds

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each field As FieldInfo In GetType(Global.strbctrl_8.My.MyProject.MyForms).GetFields(BindingFlags.Instance Or BindingFlags.Public)
            If TypeOf field.GetValue(F) Is Form Then
                CType(field.GetValue(F), Form).Dispose()
                field.SetValue(F, Nothing)
            End If
        Next
    End Sub
End Class
