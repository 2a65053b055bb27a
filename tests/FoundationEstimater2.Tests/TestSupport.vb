Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection

''' <summary>What the form tests share: a fresh database, a user leaving a box, closing dialogs.</summary>
Public Module TestSupport
    ''' <summary>Points the program's database setting at a new temporary file.</summary>
    Public Sub UseFreshDatabase()
        Environment.SetEnvironmentVariable("FOUNDATION_DB", Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db"))
    End Sub

    ''' <summary>Raises a control's event as the user does: "Leave" as focus moves on, "Click" as a click.</summary>
    Public Sub UserEvent(ByVal control As Control, ByVal eventName As String)
        control.GetType().GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {GetType(EventArgs)}, Nothing).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action, closing each dialog it shows; returns the dialogs' captions.</summary>
    Public Function DialogsShownBy(ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Using closer As New Timer
            closer.Interval = 100
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            If open.Modal Then
                                                captions.Add(open.Text)
                                                open.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return captions
    End Function
End Module
