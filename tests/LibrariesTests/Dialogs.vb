Imports Xunit

' WinForms on Mono is not safe for tests that run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Closes the modal dialogs (Mono's MessageBox is a form in Application.OpenForms) that an action
''' opens, and counts them.
''' </summary>
Public Module Dialogs

    Public Function CountClosed(ByVal action As Action) As Integer
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim closed As Integer = 0
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not before.Contains(f) Then
                                           f.Close()
                                           closed += 1
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
            t.Stop()
        End Using
        Return closed
    End Function

End Module
