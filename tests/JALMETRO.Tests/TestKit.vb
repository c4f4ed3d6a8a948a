Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Reaches the program's controls and private handlers, so a job runs through its own code as a
''' click would run it.
''' </summary>
Friend Module TestKit

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>A control or field of the object (designer controls are Friend).</summary>
    Public Function Part(Of T)(owner As Object, name As String) As T
        Dim type = owner.GetType()
        While type IsNot Nothing
            Dim p = type.GetProperty(name, Flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return CType(p.GetValue(owner), T)
            Dim f = type.GetField(name, Flags Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return CType(f.GetValue(owner), T)
            type = type.BaseType
        End While
        Throw New MissingMemberException(owner.GetType().Name, name)
    End Function

    ''' <summary>
    ''' Calls a private method with as many parameters as args are given; with none given and no
    ''' such method, a click handler with (Nothing, EventArgs.Empty).
    ''' </summary>
    Public Function Run(owner As Object, name As String, ParamArray args As Object()) As Object
        Dim type = owner.GetType()
        While type IsNot Nothing
            Dim methods = type.GetMethods(Flags Or BindingFlags.DeclaredOnly).Where(Function(x) x.Name = name).ToList()
            Dim m = methods.FirstOrDefault(Function(x) x.GetParameters().Length = args.Length)
            If m IsNot Nothing Then Return m.Invoke(owner, args)
            m = methods.FirstOrDefault(Function(x) x.GetParameters().Length = 2)
            If m IsNot Nothing AndAlso args.Length = 0 Then Return m.Invoke(owner, {Nothing, EventArgs.Empty})
            type = type.BaseType
        End While
        Throw New MissingMethodException(owner.GetType().Name, name)
    End Function

    ''' <summary>The one control of that name inside the container.</summary>
    Public Function Find(Of T As Control)(container As Control, name As String) As T
        Return CType(container.Controls.Find(name, True).Single(), T)
    End Function
End Module

''' <summary>
''' Answers the modal dialogs opened while it lives: message boxes get Yes (their texts are kept),
''' file dialogs get the next path, other dialogs go to OnDialog.
''' </summary>
Friend Class OptModalDriver
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public OnDialog As Action(Of Form)
    Private ReadOnly _files As New Queue(Of String)
    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _seen As New HashSet(Of Form)

    Public Sub New(ParamArray files As String())
        For Each f In files
            _files.Enqueue(f)
        Next
        AddHandler _timer.Tick, AddressOf Answer
        _timer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible AndAlso Not _seen.Contains(f)).ToList()
            ' The file dialog's form is reused from one dialog to the next.
            If form.GetType().Name <> "DialogForm" Then _seen.Add(form)
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)))
                form.DialogResult = DialogResult.Yes
            ElseIf form.GetType().Name = "DialogForm" Then
                form.Controls.OfType(Of ComboBox)().ElementAt(1).Text = _files.Dequeue()
                form.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(form)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
