Imports System.Reflection

''' <summary>
''' Answers the modal boxes that the forms' own code opens (MsgBox and ShowDialog), so a test
''' runs through them without a person: each message box gets the given answer and its text is
''' kept; each other modal form is handed to OnForm.
''' </summary>
Public Class Answerer
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As MsgBoxResult
    Public OnForm As Action(Of Form)
    Private WithEvents tmrAnswer As New Timer With {.Interval = 50}

    Public Sub New(ByVal answerGiven As MsgBoxResult, Optional ByVal onFormGiven As Action(Of Form) = Nothing)
        Answer = answerGiven
        OnForm = onFormGiven
        tmrAnswer.Start()
    End Sub

    Private Sub tmrAnswer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrAnswer.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If frm.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                frm.DialogResult = CType(Answer, DialogResult)
            ElseIf frm.Modal AndAlso OnForm IsNot Nothing Then
                OnForm(frm)
            End If
        Next
    End Sub

    ''' <summary>The last message shown, or "" when none was.</summary>
    Public ReadOnly Property LastMessage As String
        Get
            Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        tmrAnswer.Dispose()
    End Sub
End Class

''' <summary>Runs a form's own handler, as its Handles clause does when the event is raised.</summary>
Public Module Handlers
    Public Sub Raise(ByVal target As Object, ByVal handler As String, ByVal ParamArray args As Object())
        Dim method As MethodInfo = target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        If args.Length = 0 AndAlso method.GetParameters().Length = 2 Then args = New Object() {Nothing, EventArgs.Empty}
        method.Invoke(target, args)
    End Sub
End Module
