Imports TellaLix.DemoBoards.DC2464A

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests
    <Fact>
    Public Sub Start_OpensSevenTabs()
        Dim form As New D3351()
        form.Show()
        Application.DoEvents()
        Dim tabs = DirectCast(form.Controls.Find("superTabControl4", True)(0), TabControl)
        Assert.Equal(7, tabs.TabCount)
        form.Close()
    End Sub
End Class
