''' <summary>
''' Checks the script explorer and the new-script dialog against a scripts folder under the
''' documents folder. NoScriptsFolder deletes the whole KuiperStudio tree before a test, so the
''' explorer's first open must create scripts again and list nothing. Listed turns backslashes into
''' slashes and sorts the file names, so comparisons hold whatever separator or order the list uses.
''' The dialog test creates files through two different buttons and reads them back from disk. The
''' last test checks that explorer buttons reach the same forms and the same save path as the
''' editor.
''' </summary>
Public Class ScriptExplorerTests
    ''' <summary>The scripts folder under the test run's own HOME (test.runsettings), removed first.</summary>
    Private Shared Function NoScriptsFolder() As String
        Dim documents = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The assert stops the test before the recursive delete unless the documents folder is the
        ' test run's own path.
        Assert.Equal("/tmp/PelnoVex.Tests.home", documents)
        If Directory.Exists(documents & "/KuiperStudio") Then Directory.Delete(documents & "/KuiperStudio", True)
        Return documents & "/KuiperStudio/scripts"
    End Function

    <Fact>
    Sub ExplorerMakesTheFolderAndListsItsScripts()
        Dim scripts = NoScriptsFolder()
        Run(Sub()
                Forms.Kuiper.Scripts.PerformClick()
                Assert.True(Directory.Exists(scripts))
                Assert.Empty(Forms.ScriptExplorer.ScriptList.Items)
                Forms.ScriptExplorer.Close()
                ' A file in a subfolder and a .md file shape the later assert: scripts in
                ' subfolders are listed, and files with other extensions are left out.
                Directory.CreateDirectory(scripts & "/alt")
                File.WriteAllText(scripts & "/a.txt", "")
                File.WriteAllText(scripts & "/alt/b.txt", "")
                File.WriteAllText(scripts & "/c.md", "")
                Forms.Kuiper.Scripts.PerformClick()
                Assert.Equal({"a.txt", "b.txt"}, Listed())
                File.WriteAllText(scripts & "/d.txt", "")
                ' RefreshPage must read the folder again while the explorer stays open.
                Forms.ScriptExplorer.RefreshPage.PerformClick()
                Assert.Equal({"a.txt", "b.txt", "d.txt"}, Listed())
            End Sub)
    End Sub

    Private Shared Function Listed() As String()
        Return Forms.ScriptExplorer.ScriptList.Items.Cast(Of String).Select(Function(item) Path.GetFileName(item.Replace("\", "/"))).OrderBy(Function(name) name).ToArray()
    End Function

    <Fact>
    Sub NewScriptCopiesTheEditorAndWritesItIntoTheScriptsFolder()
        Dim scripts = NoScriptsFolder()
        Run(Sub()
                Forms.Kuiper.InputBox.Text = "print: yeni"
                Forms.Kuiper.NewFile.PerformClick()
                Dim dialog = Forms.AddScriptDialog
                Assert.True(dialog.Visible)
                ' CFCCButtonLabel fills ScriptBox from the editor's text.
                Click(dialog.CFCCButtonLabel)
                Assert.Equal("print: yeni", dialog.ScriptBox.Text)
                ' The name is given without .txt, and the read below expects ilk.txt, so the
                ' dialog adds the extension; ikinci.txt already ends in .txt and keeps a single
                ' one.
                dialog.FileNameBox.Text = "ilk"
                Click(dialog.CFBLabel)
                dialog.FileNameBox.Text = "ikinci.txt"
                ' CFBLabel and CreateFileButton are each clicked once, so each must create its
                ' file without the other.
                Click(dialog.CreateFileButton)
                Assert.Equal({"print: yeni", "print: yeni"}, {File.ReadAllText(scripts & "/ilk.txt"), File.ReadAllText(scripts & "/ikinci.txt")})
                Assert.True(Forms.SaveFileWarning.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub ExplorerButtonsAddOpenAndSave()
        Dim file = Path.Combine(NewFolder(), "kod.txt")
        Run(Sub()
                Forms.Kuiper.Scripts.PerformClick()
                Dim explorer = Forms.ScriptExplorer
                explorer.AddScript.PerformClick()
                Assert.True(Forms.AddScriptDialog.Visible)
                explorer.OpenFile.PerformClick()
                Assert.True(Forms.KuiperOpenFile.Visible)
                ' Save in the explorer must write to whatever path Backvar.Text holds, the same as
                ' the editor's Save.
                Forms.Kuiper.Backvar.Text = file
                Forms.Kuiper.InputBox.Text = "print: kayit"
                explorer.Save.PerformClick()
                Assert.Equal("print: kayit", IO.File.ReadAllText(file))
            End Sub)
    End Sub
End Class
