<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens 登録 as the program does, through its default instance, and pumps the message queue.
''' </summary>
Public Module FormRunner
    Public Function Open登録() As 登録
        Dim form As 登録 = わりあてくん体験版.My.MyProject.Forms.登録
        form.Show()
        Pump()
        Return form
    End Function

    Public Sub Close(ByVal form As Form)
        form.Close()
        PumpUntil(Function() form.IsDisposed)
    End Sub

    Public Sub Pump()
        For i As Integer = 1 To 20
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Pumps until the condition holds or two seconds have passed; returns the condition.</summary>
    Public Function PumpUntil(ByVal condition As Func(Of Boolean)) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(2)
        Do Until condition() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return condition()
    End Function
End Module
