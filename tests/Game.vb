Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts a game as the program does and raises what the user or the clock raises.
''' </summary>
Module Game
    ''' <summary>
    ''' A new main form, shown, as My.Application creates it, with the shared counters at zero
    ''' and the shop and message forms not yet made.
    ''' </summary>
    Function NewGame() As Raep.Form1
        Raep.My.MyProject.Forms.Form1 = Nothing
        Raep.My.MyProject.Forms.Form2 = Nothing
        Raep.My.MyProject.Forms.Form3 = Nothing
        Raep.Form1.xp = 0
        Raep.Form1.rc = 0
        Raep.Form1.num_doldo = 0
        Raep.Form1.num_raeper = 0
        Raep.Form1.num_cam = 0
        Raep.Form1.num_fukker = 0
        Raep.Form1.num_rekter = 0
        Dim app = Raep.My.MyProject.Application
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Raep.Form1)
        main.Show()
        Return main
    End Function

    ''' <summary>Raises a control's or a timer's event through its own On method.</summary>
    Sub Raise(target As Object, eventName As String, Optional times As Integer = 1)
        Dim onEvent = target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic)
        For i = 1 To times
            onEvent.Invoke(target, {EventArgs.Empty})
        Next
    End Sub
End Module
