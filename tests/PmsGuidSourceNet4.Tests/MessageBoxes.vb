Imports System.Reflection

''' <summary>
''' Reads and closes each message box that the code under test shows, as "title: text". A Windows
''' Forms Timer started before the call still ticks during the modal MsgBox.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 100}
    Private ReadOnly closed As New HashSet(Of Form)

    Public Sub New()
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing AndAlso closed.Add(box) Then
                Seen.Add(box.Text & ": " & CStr(text.GetValue(box)).Trim())
                box.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
