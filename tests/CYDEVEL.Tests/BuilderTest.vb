
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the builder's tests share: the form as cPBHEI starts it on a new temp project folder, and
''' its private members and mDeclare's fields by reflection. Dispose leaves the type unchanged and
''' unregistered, closes the form and deletes the folder.
''' </summary>
Public MustInherit Class BuilderTest
    Implements IDisposable

    Protected Const Any As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Protected ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "CY" & Guid.NewGuid().ToString("N").Substring(0, 6))
    Protected frm As Form

    Protected Sub New()
        Directory.CreateDirectory(dir)
    End Sub

    ''' <summary>Starts the builder on dir holding the given (empty) types, registered when asked.</summary>
    Protected Function StartOn(ByVal registered As Boolean, ParamArray types() As String) As Form
        For Each t As String In types
            File.WriteAllText(Path.Combine(dir, t), "")
        Next
        Field(Nothing, "PMRegistered") = registered
        frm = CYDEVEL.cPBHEI.Start({dir})
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Field(Nothing, "typeChanged") = False
        Field(Nothing, "PMRegistered") = False
        frm.Close()
        Directory.Delete(dir, True)
    End Sub

    Private Shared Function FieldOf(ByVal owner As Object, ByVal name As String) As FieldInfo
        Return If(owner Is Nothing, GetType(CYDEVEL.cPBHEI).Assembly.GetType("CYDEVEL.mDeclare"), owner.GetType()).GetField(name, Any)
    End Function

    ''' <summary>A field of owner, or of mDeclare when owner is Nothing.</summary>
    Protected Shared Property Field(ByVal owner As Object, ByVal name As String) As Object
        Get
            Return FieldOf(owner, name).GetValue(owner)
        End Get
        Set(ByVal value As Object)
            FieldOf(owner, name).SetValue(owner, value)
        End Set
    End Property

    Protected Function Ctl(ByVal name As String) As Control
        Return frm.Controls.Find(name, True).Single()
    End Function

    ''' <summary>A control, toolbar or menu item of the form by its field name.</summary>
    Protected Function Part(ByVal name As String) As Object
        Return frm.GetType().GetProperty(name, Any).GetValue(frm)
    End Function

    Protected Shared Sub Run(ByVal target As Object, ByVal method As String, ParamArray args() As Object)
        target.GetType().GetMethod(method, Any).Invoke(target, args)
    End Sub

    ''' <summary>Presses the mouse on c, as on a frame of the palette.</summary>
    Protected Shared Sub Press(ByVal c As Control, Optional ByVal button As MouseButtons = MouseButtons.Left)
        Run(c, "OnMouseDown", New MouseEventArgs(button, 1, 5, 5, 0))
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a toolbar button as a user does: its toolbar raises ItemClicked.</summary>
    Protected Sub Press(ByVal name As String)
        Dim item As ToolStripItem = CType(Part(name), ToolStripItem)
        Run(item.Owner, "OnItemClicked", New ToolStripItemClickedEventArgs(item))
    End Sub

    ''' <summary>Clicks a menu item, after a right click on the tile when one is given.</summary>
    Protected Sub Click(ByVal menu As String, Optional ByVal tile As Control = Nothing)
        If tile IsNot Nothing Then Run(tile, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        CType(Part(menu), ToolStripItem).PerformClick()
        Application.DoEvents()
    End Sub

    Protected Function StatusText() As String
        Return CType(Ctl("StatusBar"), StatusStrip).Items(0).Text
    End Function

    ''' <summary>Once an open form matches, stops the returned timer and acts on the form (answers the dialog).</summary>
    Protected Shared Function WhenShown(ByVal match As Func(Of Form, Boolean), ByVal act As Action(Of Form)) As Timer
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(match)
                               If f Is Nothing Then Exit Sub
                               t.Stop()
                               act(f)
                           End Sub
        t.Start()
        Return t
    End Function
End Class
