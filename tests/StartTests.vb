' The program's own start: My.MyApplication makes the default instance frmMain its main form, and
' frmMain's Load adds every panel and opens the tree.
Public Class StartTests
    <Fact>
    Public Sub MainFormLoadAddsAllPanelsAndTree()
        Dim mainForm As frmMain = Global.My.MyProject.Forms.frmMain
        mainForm.Show()
        Application.DoEvents()

        Assert.True(mainForm.treeMenu.Nodes.Count > 1)
        Assert.True(mainForm.treeMenu.Nodes(1).IsExpanded)
        Assert.Same(mainForm, mainForm.panTroopRecruitment.Parent)
        Assert.Same(mainForm, mainForm.panQuestsVillage.Parent)
        Assert.Equal("ucTroopRecruitment", mainForm.panTroopRecruitment.Name)
    End Sub
End Class
