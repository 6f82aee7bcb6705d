Imports System.Text

''' <summary>
''' Each test hands its body to Run, which closes windows left open by earlier tests and resets the
''' editor's default instance first, so every form used here starts fresh.
''' </summary>
Public Class EditorTests
    <Fact>
    Sub OpenLoadsTheWholeFileAndMakesItCurrent()
        Dim file = Path.Combine(NewFolder(), "kod.txt")
        ' The lines are joined with vbLf only, so InputBox.Lines can split into exactly three
        ' entries only if the editor keeps LF-separated text as written.
        IO.File.WriteAllText(file, "print: a" & vbLf & "print: b" & vbLf & "print: c")
        Run(Sub()
                Forms.Kuiper.OpenFile.PerformClick()
                Forms.KuiperOpenFile.FileLocationBox.Text = file
                ' Click raises OnClick through reflection, because a label has no PerformClick the
                ' way a ToolStrip item does.
                Click(Forms.KuiperOpenFile.OFBLabel)
                Assert.Equal({"print: a", "print: b", "print: c"}, Forms.Kuiper.InputBox.Lines)
                ' After a successful open, the window title carries the path and Backvar.Text
                ' holds it; the save tests use Backvar.Text as the target path.
                Assert.Equal("Kuiper Studio - " & file, Forms.Kuiper.WindowLabel.Text)
                Assert.Equal(file, Forms.Kuiper.Backvar.Text)
                ' A path that cannot be read shows a message box, which the timer reads and closes.
                Dim shown As String = Nothing
                ' The timer ticks every 100 ms on this same STA thread, so it can fire only while
                ' the message box's modal loop pumps messages. It finds the box by its caption,
                ' records it and closes it, and only then can Click return.
                Using closer As New Timer With {.Interval = 100}
                    AddHandler closer.Tick, Sub()
                                                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Dosya açılamadı").ToArray()
                                                    shown = box.Text
                                                    box.Close()
                                                Next
                                            End Sub
                    closer.Start()
                    ' Adding .yok gives a path that cannot exist in the new folder from NewFolder.
                    Forms.KuiperOpenFile.FileLocationBox.Text = file & ".yok"
                    Click(Forms.KuiperOpenFile.OFBLabel)
                End Using
                Assert.Equal("Dosya açılamadı", shown)
                ' A failed open must leave the editor's earlier content untouched.
                Assert.Equal({"print: a", "print: b", "print: c"}, Forms.Kuiper.InputBox.Lines)
            End Sub)
    End Sub

    <Fact>
    Sub SaveWritesTheEditorToTheCurrentFile()
        Dim file = Path.Combine(NewFolder(), "kayit.txt")
        Run(Sub()
                Forms.Kuiper.Backvar.Text = file
                Forms.Kuiper.InputBox.Text = "print: çalış"
                Forms.Kuiper.Save.PerformClick()
                ' The bytes are compared against UTF-8 without a byte order mark, so writing a BOM
                ' or another encoding for the non-ASCII letters fails the test.
                Assert.Equal(New UTF8Encoding(False).GetBytes("print: çalış"), IO.File.ReadAllBytes(file))
                Dim warning = Forms.SaveFileWarning
                ' Saving also shows the SaveFileWarning form, and its OkButtonLabel must hide it
                ' again.
                Assert.True(warning.Visible)
                Click(warning.OkButtonLabel)
                Assert.False(warning.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub EditMenuActsOnTheEditor()
        Run(Sub()
                Dim editor = Forms.Kuiper
                editor.InputBox.Text = "ab"
                editor.SelectAll.PerformClick()
                editor.Copy.PerformClick()
                Assert.Equal({"ab", "ab"}, {editor.InputBox.SelectedText, Clipboard.GetText()})
                ' Select(1, 1) selects only the second character, so Cut must leave "a" and put
                ' "b" on the clipboard.
                editor.InputBox.Select(1, 1)
                editor.Cut.PerformClick()
                Assert.Equal({"a", "b"}, {editor.InputBox.Text, Clipboard.GetText()})
                ' Undo followed by Redo must first restore the cut text and then remove it again.
                editor.Undo.PerformClick()
                Assert.Equal("ab", editor.InputBox.Text)
                editor.Redo.PerformClick()
                Assert.Equal("a", editor.InputBox.Text)
                ' The clipboard still holds "b" from the cut, so pasting at the caret rebuilds
                ' "ab".
                editor.Paste.PerformClick()
                ' Mono's RichTextBox ends a pasted text with a newline.
                Assert.Equal("ab", editor.InputBox.Text.TrimEnd(ChrW(10)))
            End Sub)
    End Sub

    <Fact>
    Sub ClearButtonAndItsLabelClearTheOutput()
        Run(Sub()
                For Each target As Control In {Forms.Kuiper.ClearButton, Forms.Kuiper.ClearButtonLabel}
                    ' Each control must lie fully inside the editor's client area; a layout that
                    ' pushes it off the form fails with the control's name.
                    Assert.True(Forms.Kuiper.ClientRectangle.Contains(target.Bounds), target.Name)
                    ' A script runs before each click so there is output to clear, once for the
                    ' button and once for its label.
                    Script("print: a")
                    Click(target)
                    Assert.Equal("", Forms.Output.OutputBox.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub WindowButtonsMinimizeAndClose()
        Run(Sub()
                For Each window As Form In {Forms.Kuiper, Forms.Output, Forms.KuiperOpenFile, Forms.SaveFileWarning, Forms.ScriptExplorer, Forms.AddScriptDialog}
                    ' Every listed form must carry a ToolStrip named WindowControlBox with items
                    ' named MinimizeWindow and CloseWindow, all looked up by name.
                    Dim strip = CType(window.Controls("WindowControlBox"), ToolStrip)
                    ' With no window manager on the display, a shown window reads back as Normal.
                    strip.Items("MinimizeWindow").PerformClick()
                    Assert.True(window.WindowState = FormWindowState.Minimized, window.Name)
                    ' The state is reset and the window shown again so that CloseWindow acts on a
                    ' visible, normal window.
                    window.WindowState = FormWindowState.Normal
                    window.Show()
                    strip.Items("CloseWindow").PerformClick()
                    Assert.False(window.Visible, window.Name)
                Next
            End Sub)
    End Sub
End Class
