Imports System.Reflection

Public Class StartTests
    <Fact>
    Public Sub StartOpensForm1WithItsSixImageLists()
        Dim App As New ObtaTra.My.MyApplication
        Dim AppType As Type = GetType(ObtaTra.My.MyApplication)
        ' OnCreateMainForm is non-public, so reflection invokes it; it assigns the form that
        ' MainForm returns, and MainForm is read the same way.
        AppType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App, Nothing)
        Dim Main As ObtaTra.Form1 = AppType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(App)
        ' Showing the form raises its Load, so images added there are counted too.
        Main.Show()
        Assert.Equal(61, Main.LaneImageList.Images.Count)
        Assert.Equal(61, Main.AlleyImageList.Images.Count)
        Assert.Equal(25, Main.SmallBlackIcons.Images.Count)
        Assert.Equal(28, Main.Logos.Images.Count)
        Assert.Equal(32, Main.WhiteIcons.Images.Count)
        Assert.Equal(100, Main.BlackIcons.Images.Count)
        ' Index 99 is the last of the 100 keys.
        Assert.Equal("world.png", Main.BlackIcons.Images.Keys(99))
        Main.Close()
    End Sub
End Class
