Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensWithOnlyTheAccountTabEnabled()
        Dim app = Global.Demo.My.MyProject.Application
        Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), Global.Demo.Demo)
        main.Show()
        Assert.Equal("pelneFen VB.net Demo", main.Text)
        Assert.Equal(5, main.TabControl1.TabPages.Count)
        Assert.Equal({True, False, False, False, False}, main.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Enabled))
        main.Dispose()
    End Sub
End Class
