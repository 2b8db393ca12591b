Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the real form for each test and fires its timers as the program does: OnTick raises Tick,
''' so the form's own Handles clauses run. Private fields are read and set by reflection.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly g As test_2.Spyder_game

    Protected Sub New()
        Rnd(-1)
        Randomize(7)
        g = New test_2.Spyder_game()
        g.Show()
    End Sub

    Protected Sub Fire(ByVal t As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {EventArgs.Empty})
    End Sub

    ''' <summary>Types one command into the command box and lets the Spyder timer read it.</summary>
    Protected Sub Type(ByVal command As String)
        g.txt1.Text = command
        Fire(g.Spyder)
    End Sub

    Protected Function GetField(ByVal name As String) As Object
        Return FieldOf(name).GetValue(g)
    End Function

    Protected Sub SetField(ByVal name As String, ByVal value As Object)
        FieldOf(name).SetValue(g, value)
    End Sub

    Private Function FieldOf(ByVal name As String) As FieldInfo
        Return GetType(test_2.Spyder_game).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
    End Function

    Protected Sub PutSpyder(ByVal x As Integer, ByVal y As Integer)
        g.X.Text = x
        g.Y.Text = y
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        g.Close()
        g.Dispose()
    End Sub
End Class
