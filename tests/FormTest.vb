<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens frmMain as the program does, through its My.Forms default instance, and shows it so that
''' Load runs. Dispose drops both default instances, so each test starts a new bout.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Main As IxvoVo.frmMain

    Protected Sub New()
        Main = Global.IxvoVo.My.MyProject.Forms.frmMain
        Main.Show()
    End Sub

    Protected ReadOnly Property Board As IxvoVo.frmScore
        Get
            Return Global.IxvoVo.My.MyProject.Forms.frmScore
        End Get
    End Property

    ''' <summary>
    ''' Raises the timer's Tick through its protected OnTick, the path of a real tick.
    ''' </summary>
    Protected Shared Sub Tick(ByVal tmr As Timer, Optional ByVal iCount As Integer = 1)
        Dim miOnTick As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i As Integer = 1 To iCount
            miOnTick.Invoke(tmr, New Object() {EventArgs.Empty})
        Next
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Global.IxvoVo.My.MyProject.Forms.frmScore = Nothing
        Global.IxvoVo.My.MyProject.Forms.frmMain = Nothing
    End Sub
End Class
