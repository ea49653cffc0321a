Imports System.Linq
Imports System.Windows.Forms
Imports Xunit

Public Class StartTests
    Inherits FormTestBase

    <Fact>
    Public Sub HelpCenterOpensTheBrowserWindowOnce()
        Dim help As WindowsApplication1.Form6 = OpenFromMainWindow(Of WindowsApplication1.Form6)("Help Center/Forums")
        ' A second click must reuse the same default Form6; otherwise Single in OpenFromMainWindow
        ' throws.
        OpenFromMainWindow(Of WindowsApplication1.Form6)("Help Center/Forums")

        Assert.True(help.Visible)
        Assert.NotNull(help.Icon)
        ' Exactly one browser control is expected on the window.
        Assert.Single(help.Controls.OfType(Of WebBrowser)())
    End Sub
End Class
