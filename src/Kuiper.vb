' Runs a small line-based script language typed into InputBox and shows its results on the Output
' form's controls. RunCode_Click copies the script's lines into CodeList, clears OutputBox, then
' walks the lines in order. It splits each line on single spaces and matches the first word
' against a fixed set of commands, using the later words as arguments. Script variables live in a
' dictionary that lasts as long as the form. The wait commands spin on a Stopwatch while pumping
' the message loop. Orangepass fills shared fields and leaves a generated string in password,
' which downloadFile reads after each call.
Imports System.IO
Imports System.Media
Imports System.Text
Imports System.Net

Public Class Kuiper

    Private URV1 As Integer 'URV = Unknown Random Variable
    Private URV2 As Integer 'URV = Unknown Random Variable
    Private URV3 As Integer 'URV = Unknown Random Variable
    Private URV4 As Integer 'URV = Unknown Random Variable
    Private URV5 As Integer 'URV = Unknown Random Variable

    ''' <summary>
    ''' Orangepass joins these parts as decimal digits to form password, and some parts appear twice
    ''' in the result.
    ''' </summary>
    Private PRV1 As Integer 'PRV = Password Random Variable
    Private PRV2 As Integer 'PRV = Password Random Variable
    Private PRV3 As Integer 'PRV = Password Random Variable
    Private PRV4 As Integer 'PRV = Password Random Variable
    Private PRV5 As Integer 'PRV = Password Random Variable

    ''' <summary>
    ''' Each is drawn in 1..100 by Orangepass, where together they pick the branch and shift some
    ''' part ranges.
    ''' </summary>
    Private rV1 As Integer 'rV = Random Variable
    Private rV2 As Integer 'rV = Random Variable
    Private rV3 As Integer 'rV = Random Variable

    ''' <summary>
    ''' Holds only the latest Orangepass result, so a caller must read it before calling Orangepass
    ''' again.
    ''' </summary>
    Private password As String

    ''' <summary>
    ''' Keyed by script variable name and never cleared, so values set in one run stay visible in
    ''' later runs. Setting an existing name overwrites its value.
    ''' </summary>
    Private variables As New Dictionary(Of String, String)
    ''' <summary>
    ''' These fields take the Output form's controls once, when this form is built, and every later
    ''' call uses those same controls: Output's close button only hides that form.
    ''' </summary>
    Dim OutputBox = Output.OutputBox
    Dim CodeList = Output.CodeList

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Releasing capture and sending 0xA1 (WM_NCLBUTTONDOWN) with 2 (HTCAPTION) makes Windows treat
    ''' the press as a caption drag, so this control moves the window.
    ''' </summary>
    Private Sub WindowControlBox_MouseDown(sender As Object, e As MouseEventArgs) Handles WindowControlBox.MouseDown
        If e.Button = MouseButtons.Left Then
            WindowControlBox.Capture = False
            Dim m = Message.Create(Handle, &HA1, CType(2, IntPtr), IntPtr.Zero)
            DefWndProc(m)
        End If
    End Sub
    Private Sub CloseWindow_Click(sender As Object, e As EventArgs) Handles CloseWindow.Click
        Close()
    End Sub
    Private Sub MinimizeWindow_Click(sender As Object, e As EventArgs) Handles MinimizeWindow.Click
        WindowState = FormWindowState.Minimized
    End Sub
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        OutputBox.Clear()
    End Sub
    ''' <summary>
    ''' Forwards to the button handler so clicking the label or the button clears the same way.
    ''' </summary>
    Private Sub ClearButtonLabel_Click(sender As Object, e As EventArgs) Handles ClearButtonLabel.Click
        ClearButton_Click(sender, e)
    End Sub

    Private Shared ReadOnly generator As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()
    ''' <summary>
    ''' Stands in for VBMath.Rnd in this class: a value in [0, 1) from the cryptographic generator,
    ''' so Orangepass's credentials are neither repeated at each start nor worked out from the others.
    ''' </summary>
    Private Function Rnd() As Single
        Dim bytes(3) As Byte
        generator.GetBytes(bytes)
        ' Shifting right by 8 keeps the top 24 bits, 0..16777215, and dividing by 2^24 gives a
        ' value below 1 that a Single holds exactly. For example, all bytes 0xFF give
        ' 16777215/16777216, about 0.99999994.
        Return CSng((BitConverter.ToUInt32(bytes, 0) >> 8) / 16777216)
    End Function

    Private Sub Orangepass() ' <-- WARNING! CHANGING THE CODES MAY CAUSE THAT ORANGEPASS OUTPUTS CAN BE GUESSED CORRECTLY!
        ' Int(100 * r) + 1 with r below 1 gives at most 100, so each rV lies in 1..100.
        rV1 = CInt(Int((100 * Rnd()) + 1))
        rV2 = CInt(Int((100 * Rnd()) + 1))
        rV3 = CInt(Int((100 * Rnd()) + 1))

        ' Branches are tested in order. For example, rV1 = 30, rV2 = 40 and rV3 = 15 fail the
        ' first two tests and take the rV3 < 21 branch. The last branch takes whatever remains.
        If rV1 > 50 Then
            URV1 = CInt(Int((99999 * Rnd()) + rV3 + 4))
            URV2 = CInt(Int((99999 * Rnd()) + 1))
            URV3 = CInt(Int((9999 * Rnd()) + 1))
            URV4 = CInt(Int((99999 * Rnd()) + rV2))
            URV5 = CInt(Int((9999 * Rnd()) + 1))

            PRV1 = CInt(Int((99999 * Rnd()) + rV3))
            PRV2 = CInt(Int((99999 * Rnd()) + 1))
            PRV3 = CInt(Int((99999 * Rnd()) + rV1 - 9))
            PRV4 = CInt(Int((9999 * Rnd()) + rV2 + 3))
            PRV5 = CInt(Int((9999 * Rnd()) + 1))

            ' No separators are added, so the password length depends on how many digits each part
            ' has.
            password = (PRV1 & PRV2 & PRV2 & PRV3 & PRV4 & PRV3 & PRV5)
        ElseIf rV2 > 42 Then
            URV1 = CInt(Int((99999 * Rnd()) + rV3 + 4))
            URV2 = CInt(Int((99999 * Rnd()) + 1))
            URV3 = CInt(Int((9999 * Rnd()) * 1))
            URV4 = CInt(Int((99999 * Rnd()) + rV2))
            URV5 = CInt(Int((9999 * Rnd()) + 1))

            PRV1 = CInt(Int((99999 * Rnd()) * rV3))
            PRV2 = CInt(Int((99999 * Rnd()) + 1))
            PRV3 = CInt(Int((99999 * Rnd()) - rV1 - 9))
            PRV4 = CInt(Int((9999 * Rnd()) + rV2 + 3))
            PRV5 = CInt(Int((9999 * Rnd()) + 1))

            password = (PRV4 & PRV2 & PRV1 & PRV4 & PRV5 & PRV2 & PRV3)
        ElseIf rV3 < 21 Then
            URV1 = CInt(Int((99999 * Rnd()) + rV2))
            URV2 = CInt(Int((99999 * Rnd()) + 1))
            URV3 = CInt(Int((9999 * Rnd()) + 1))
            URV4 = CInt(Int((99999 * Rnd()) * 4))
            URV5 = CInt(Int((9999 * Rnd()) + rV1))

            PRV1 = CInt(Int((99999 * Rnd()) + rV3))
            PRV2 = CInt(Int((99999 * Rnd()) + 1))
            PRV3 = CInt(Int((99999 * Rnd()) * rV1 - 9))
            PRV4 = CInt(Int((9999 * Rnd()) + rV1))
            PRV5 = CInt(Int((9999 * Rnd()) + 1))

            password = (PRV1 & PRV4 & PRV2 & PRV1 & PRV5 & PRV5 & PRV3)
        Else
            URV1 = CInt(Int((99999 * Rnd()) + 2))
            URV2 = CInt(Int((99999 * Rnd()) + rV3))
            URV3 = CInt(Int((9999 * Rnd()) + rV2 + 10))
            URV4 = CInt(Int((99999 * Rnd()) + rV1 - 2))
            URV5 = CInt(Int((9999 * Rnd()) + 1))

            PRV1 = CInt(Int((99999 * Rnd()) + 1))
            PRV2 = CInt(Int((99999 * Rnd()) + rV2 - 33))
            PRV3 = CInt(Int((99999 * Rnd()) + 7))
            PRV4 = CInt(Int((9999 * Rnd()) * 3))
            PRV5 = CInt(Int((9999 * Rnd()) + 1))

            password = PRV4 & PRV1 & PRV5 & PRV2 & PRV1 & PRV3 & PRV4
        End If
    End Sub

    ''' <summary>
    ''' The loop ends once elapsed milliseconds times 0.06 reaches interval, so each unit is about
    ''' 16.7 ms. An interval of 3 waits about 50 ms. DoEvents keeps the window painting and lets
    ''' other handlers, including another Run click, run during the wait.
    ''' </summary>
    Private Sub waitSplitSecond(interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        Do While sw.ElapsedMilliseconds * 0.06 < interval
            Application.DoEvents()
        Loop
        sw.Stop()
    End Sub
    Private Sub waitMillisecond(interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        Do While sw.ElapsedMilliseconds < interval
            Application.DoEvents()
        Loop
        sw.Stop()
    End Sub
    Private Sub waitSecond(interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        ' Milliseconds times 0.001 gives seconds, so an interval of 2 waits about 2000 ms.
        Do While sw.ElapsedMilliseconds * 0.001 < interval
            Application.DoEvents()
        Loop
        sw.Stop()
    End Sub
    Private Sub waitMinute(interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        ' The factor is about 1/60000, so an interval of 1 waits about 60000 ms.
        Do While sw.ElapsedMilliseconds * 0.00001666666666666666666666666666667 < interval
            Application.DoEvents()
        Loop
        sw.Stop()
    End Sub

    Private Sub RunCode_Click(sender As Object, e As EventArgs) Handles RunCode.Click
        ' A run started during a wait refills CodeList, so this run reads its own copy.
        Dim codeLines() As String = InputBox.Lines
        CodeList.Items.Clear()
        CodeList.Items.AddRange(codeLines)

        OutputBox.Clear()
        Output.Show()

        ' Every line is compared with each command in turn. A line that matches none, or a blank
        ' line, adds nothing.
        For i = 0 To codeLines.Length - 1
            ' Splitting on one space means an argument cannot contain spaces. "print: hello world"
            ' prints only "hello", and a doubled space yields an empty word.
            Dim words() As String = Split(codeLines(i), " ")

            ' write: appends with no line break, while print: adds vbNewLine after the word.
            If words(0) = "write:" Then
                OutputBox.Text += (words(1))
            End If

            If words(0) = "print:" Then
                OutputBox.Text += (words(1) & vbNewLine)
            End If

            ' The command word includes its trailing period, since the whole first word must
            ' match.
            If words(0) = "clear." Then
                OutputBox.Clear()
            End If

            If words(0) = "playSound:" Then
                Dim SP As New SoundPlayer
                With SP
                    .SoundLocation = words(1)
                    ' Play loads and plays the sound asynchronously, so the script goes on with
                    ' the next line while it sounds.
                    .Play()
                End With
            End If

            If words(0) = "writeFile:" Then
                Dim FFile As String
                ' True turns on byte order mark detection for the file's encoding. writeFile:
                ' shows only the first line, and printFile: below reads the whole file.
                Using sr As New StreamReader(words(1), True)
                    FFile = sr.ReadLine
                End Using
                OutputBox.Text += FFile
            End If
            If words(0) = "printFile:" Then
                Dim Ffile As String
                Using sr As New StreamReader(words(1), True)
                    Ffile = sr.ReadToEnd
                End Using
                OutputBox.Text += Ffile & vbNewLine
            End If

            If words(0) = "beep." Then
                Beep()
            End If

            ' The count in words(2) is a string that is converted implicitly to the Integer
            ' parameter, as in "wait: second 2".
            If words(0) = "wait:" Then
                If words(1) = "millisecond" Then
                    waitMillisecond(words(2))
                ElseIf words(1) = "split-second" Then
                    waitSplitSecond(words(2))
                ElseIf words(1) = "second" Then
                    waitSecond(words(2))
                ElseIf words(1) = "minute" Then
                    waitMinute(words(2))
                Else
                    ' For an unknown unit, the error text listing the accepted units is appended
                    ' and the script goes on with the next line.
                    OutputBox.Text += ("!HATA!: ""wait:"" işlevinin parametresi 1, yanlış veya eksik. (millisecond/split-second/second/minute) " & vbNewLine)
                End If
            End If

            ' Closes this form and leaves the loop, so later lines do not run.
            If words(0) = "exit." Then
                Close()
                Exit For
            End If

            If words(0) = "setVariable:" Then
                If words(1) = "randomNumber" Then
                    ' Int(9 * r) + 1 with r below 1 gives a value in 1..9.
                    Dim rand As Integer = CInt(Int((9 * Rnd()) + 1))
                    variables(words(2)) = CStr(rand)
                ElseIf words(1) = "normal" Then
                    ' Only the single word words(3) is stored as the value.
                    variables(words(2)) = words(3)
                Else
                    OutputBox.Text += ("!HATA!: ""setVariable:"" işlevinin parametresi 1, yanlış veya eksik. (normal/randomNumber) " & vbNewLine)
                End If
            End If

            If words(0) = "printVariable:" Then
                ' Looks the name up in the shared dictionary, so a variable set in an earlier run
                ' can be printed.
                OutputBox.Text += (variables(words(1)) & vbNewLine)
            End If

            If words(0) = "writeVariable:" Then
                OutputBox.Text += (variables(words(1)))
            End If

            ' Lines starting with "!!:" match a command that does nothing, so a script can use
            ' them as markers.
            If words(0) = "!!:" Then
                'This is a line break.
            End If

            If words(0) = "if:" Then
                If words(1) = "variable" Then
                    If words(3) = variables(words(2)) Then
                    Else
                    End If
                ElseIf words(1) = "equation" Then

                End If
            End If

            If words(0) = "downloadFile:" Then
                Using client As New WebClient()
                    ' Orangepass runs twice: the first result becomes the user name and the second
                    ' the password. words(2) is the source address and words(3) the local target
                    ' path.
                    If words(1) = "orangepass" Then
                        Orangepass()
                        Dim usern As String = password
                        Call Orangepass()
                        Dim passw As String = password
                        client.Credentials = New NetworkCredential(usern, passw)
                        client.DownloadFile(words(2), words(3))
                    ElseIf words(1) = "manuel" Then
                        ' The manuel form takes the user name and password as the fifth and sixth
                        ' words.
                        client.Credentials = New NetworkCredential(words(4), words(5))
                        client.DownloadFile(words(2), words(3))
                    Else
                        OutputBox.Text += ("!HATA!: ""downloadFile:"" işlevinin parametresi 1, yanlış veya eksik. (orangepass/manuel) " & vbNewLine)
                    End If
                End Using
            End If

            If words(0) = "writeImage:" Then
                ' This replaces whatever the user had on the clipboard, and Paste inserts at
                ' OutputBox's caret. The clipboard keeps a copy, so the file is let go at once.
                Using img = Image.FromFile(words(1))
                    Clipboard.SetImage(New Bitmap(img))
                End Using
                OutputBox.Paste()
            End If

            If words(0) = "printImage:" Then
                ' Same clipboard-and-paste steps as writeImage:, then a line break after the
                ' image.
                Using img = Image.FromFile(words(1))
                    Clipboard.SetImage(New Bitmap(img))
                End Using
                OutputBox.Paste()
                OutputBox.AppendText(vbNewLine)
            End If

        Next

    End Sub
    Private Sub NewFile_Click(sender As Object, e As EventArgs) Handles NewFile.Click
        AddScriptDialog.Show()
    End Sub
    Private Sub OpenFile_Click(sender As Object, e As EventArgs) Handles OpenFile.Click
        KuiperOpenFile.Show()
    End Sub
    ''' <summary>
    ''' File.Create replaces any file at the path taken from Backvar's text. UTF8Encoding(True)
    ''' affects only the preamble, which GetBytes never emits, so the written bytes carry no byte
    ''' order mark.
    ''' </summary>
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click
        Dim FileName As String
        FileName = Backvar.Text
        Dim FileCreate As FileStream
        FileCreate = File.Create(FileName)
        Dim info As Byte() = New UTF8Encoding(True).GetBytes(InputBox.Text)
        FileCreate.Write(info, 0, info.Length)
        FileCreate.Close()
        SaveFileWarning.Show()
    End Sub
    Private Sub Scripts_Click(sender As Object, e As EventArgs) Handles Scripts.Click
        ScriptExplorer.Show()
    End Sub
    Private Sub Undo_Click(sender As Object, e As EventArgs) Handles Undo.Click
        InputBox.Undo()
    End Sub
    Private Sub Redo_Click(sender As Object, e As EventArgs) Handles Redo.Click
        InputBox.Redo()
    End Sub
    Private Sub Cut_Click(sender As Object, e As EventArgs) Handles Cut.Click
        InputBox.Cut()
    End Sub
    Private Sub Copy_Click(sender As Object, e As EventArgs) Handles Copy.Click
        InputBox.Copy()
    End Sub
    Private Sub Paste_Click(sender As Object, e As EventArgs) Handles Paste.Click
        InputBox.Paste()
    End Sub
    Private Sub SelectAll_Click(sender As Object, e As EventArgs) Handles SelectAll.Click
        InputBox.SelectAll()
    End Sub
    Private Sub SelectFont_Click(sender As Object, e As EventArgs) Handles SelectFont.Click
        If CodeFontDialog.ShowDialog() = DialogResult.OK Then
            InputBox.Font = CodeFontDialog.Font
            ' The chosen font goes to both the editor and the shared output box, so it stays on
            ' the output box across runs.
            OutputBox.Font = CodeFontDialog.Font
        End If
    End Sub

End Class
