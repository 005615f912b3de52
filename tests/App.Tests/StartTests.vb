Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub StartOpensInfoAsMainFormBesideTwitterAndOptions()
        Dim app As New Global.My.MyApplication()
        ' Run blocks until the main form closes, so it gets its own thread and the test thread
        ' stays free to inspect and close windows.
        Dim running As New Thread(Sub() app.Run(New String() {}))
        running.Start()
        ' Waits up to 30 seconds for exactly three open forms, the Info, Twitter and Options
        ' windows together.
        Assert.True(SpinWait.SpinUntil(Function() Application.OpenForms.Count = 3, 30000))
        Dim open = Application.OpenForms.Cast(Of Form)().ToList()
        Assert.Single(open.OfType(Of IceCat.Twitter_Info)())
        Assert.Single(open.OfType(Of IceCat.Options)())
        Dim info = Assert.Single(open.OfType(Of IceCat.SystemBrowser)())
        ' The form belongs to the program's thread, so Close goes through Invoke.
        info.Invoke(New MethodInvoker(AddressOf info.Close))
        Assert.True(running.Join(30000), "closing the Info window ends the program")
    End Sub
End Class
