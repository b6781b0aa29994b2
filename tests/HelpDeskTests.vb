Imports Xunit

Public Class HelpDeskTests

    <Fact>
    Public Sub MainWindowShowsTopicTree()
        Dim window = CType(Program.Start(GetType(Help_Desk.fMain).Assembly), Help_Desk.fMain)
        Try
            Dim topics As New List(Of String)
            Program.OnUI(window, Sub()
                                     For Each node As TreeNode In window.TreeV.Nodes
                                         topics.Add(node.Text)
                                     Next
                                 End Sub)
            Assert.Equal("Welcome", topics.First())
            Assert.Contains("Clipboard", topics)
            Assert.Equal(New String() {"Topics", "Search"}, window.tabC.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
        Finally
            Program.Close(window)
        End Try
    End Sub
End Class
