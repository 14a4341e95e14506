' Windows Forms tests share one UI state, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens frmNt as the program does, closes it after each test and reaches its private fields and
''' the events of its controls.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Protected ReadOnly frm As frmNt

    Protected Sub New()
        frm = New frmNt
        frm.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
    End Sub

    Protected Function Field(ByVal name As String) As Object
        Return GetType(frmNt).GetField(name, Flags).GetValue(frm)
    End Function

    Protected Function Invoke(ByVal name As String) As Object
        Return GetType(frmNt).GetMethod(name, Flags).Invoke(frm, Nothing)
    End Function

    ''' <summary>
    ''' Raises Click on a control as a mouse click does.
    ''' </summary>
    Protected Sub Click(ByVal ctrl As Control)
        GetType(Control).GetMethod("OnClick", Flags).Invoke(ctrl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Raises KeyUp on a control as releasing the key does.
    ''' </summary>
    Protected Sub KeyUp(ByVal ctrl As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyUp", Flags).Invoke(ctrl, New Object() {New KeyEventArgs(key)})
    End Sub

End Class
