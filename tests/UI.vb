Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' libgdiplus draws from one thread at a time, so the tests take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user does: shows them, clicks their buttons, answers their
''' message boxes and reads what they show.
''' </summary>
Module UI
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>
    ''' Runs body on a thread of its own, where My.Forms gives it fresh default forms, disposes the
    ''' forms that it leaves open and rethrows its failure.
    ''' </summary>
    Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim worker As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                Finally
                    For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Shows the menu, as the title screen's start button does, and returns it.</summary>
    Function ShowMenu() As Home
        Dim menu = My.MyProject.Forms.Home
        menu.Show()
        Return menu
    End Function

    ''' <summary>Raises a control's Click event, as a mouse click on a picture button does.</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks a demo's step button until its step counter is back at 0, the end.</summary>
    Sub StepToTheEnd(demo As Form, stepButton As Button)
        Do
            stepButton.PerformClick()
        Loop Until Field(Of Single)(demo, "count") = 0
    End Sub

    ''' <summary>Reads a private field, such as a form's Ten grid.</summary>
    Function Field(Of T)(owner As Object, name As String) As T
        Return CType(owner.GetType().GetField(name, Hidden).GetValue(owner), T)
    End Function

    ''' <summary>The texts of count cells from first on, joined by commas.</summary>
    Function Row(cells As Label(), first As Integer, count As Integer) As String
        Return String.Join(",", cells.Skip(first).Take(count).Select(Function(c) c.Text))
    End Function
End Module

''' <summary>
''' A timer on the test's thread. It answers OK to every message box that opens, keeping its
''' text, and calls onTick meanwhile, so a test can look at a run that goes on inside a click.
''' </summary>
Class Watcher
    Implements IDisposable
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly timer As New System.Windows.Forms.Timer With {.Interval = 50}

    Sub New(Optional onTick As Action = Nothing)
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    Messages.Add(Field(Of String)(box, "msgbox_text"))
                    box.Close()
                Next
                If onTick IsNot Nothing Then onTick()
            End Sub
        timer.Start()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' While it lives, every My.Resources image comes back as a tiny bitmap tagged with its resource
''' name, so a test can tell which picture a flowchart box shows: the placeholder art is the same
''' picture under every name.
''' </summary>
Class NamedArt
    Inherits Resources.ResourceManager
    Implements IDisposable
    Private ReadOnly store As FieldInfo = GetType(My.Resources.Resources).GetField("resourceMan", BindingFlags.Static Or BindingFlags.NonPublic)
    Private ReadOnly original As Object = store.GetValue(Nothing)

    Sub New()
        store.SetValue(Nothing, Me)
    End Sub

    Public Overrides Function GetObject(name As String, culture As Globalization.CultureInfo) As Object
        Return New Bitmap(1, 1) With {.Tag = name}
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        store.SetValue(Nothing, original)
    End Sub
End Class
