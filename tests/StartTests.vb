Imports System.IO

Public Class StartTests
    Inherits FormDriver

    <Fact>
    Public Sub MainWindowOpensWithItsMenus()
        Assert.True(form.Visible)
        ' The menu bar must hold exactly these two items, in this order.
        Assert.Equal({"File", "Help"}, form.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
        Assert.NotNull(form.tool_About.Image)
        Assert.NotNull(form.tool_Help.Image)
    End Sub

End Class

Public Class ManualTests

    <Fact>
    Public Sub ManualStandsInTheProgramFolder()
        ' CodeBase is a URI, so LocalPath turns it into a file path. The manual must be copied
        ' beside the program's assembly.
        Dim programFolder As String = Path.GetDirectoryName(New Uri(GetType(Formulario).Assembly.CodeBase).LocalPath)
        Assert.True(File.Exists(Path.Combine(programFolder, "LexisTerm_Help.pdf")))
    End Sub

End Class
