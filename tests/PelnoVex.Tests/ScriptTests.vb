Imports System.Drawing
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Each test feeds command lines to Script, which runs them through the editor and returns the
''' Output box text. A failing command shows in that text as a line starting with !HATA!: followed
''' by the quoted command.
''' </summary>
Public Class ScriptTests
    <Fact>
    Sub FileCommandsWriteTheFirstLineOrTheWholeFile()
        Dim file = Path.Combine(NewFolder(), "satirlar.txt")
        IO.File.WriteAllText(file, "bir" & vbLf & "iki")
        ' writeFile: must write only the first line, "bir", with no line break. printFile: must
        ' write the whole file as stored, with its LF, followed by vbNewLine.
        Run(Sub() Assert.Equal("bir" & "bir" & vbLf & "iki" & vbNewLine, Script("writeFile: " & file, "printFile: " & file)))
    End Sub

    <Fact>
    Sub VariablesAreSetAndWritten()
        Run(Sub()
                Assert.Equal("elma" & vbNewLine & "elma", Script("setVariable: normal meyve elma", "printVariable: meyve", "writeVariable: meyve"))
                ' CInt fails the test if the output is not a whole number, and thirty draws make
                ' it likely that a value outside 1 to 9 would show up.
                For i = 1 To 30
                    Assert.InRange(CInt(Script("setVariable: randomNumber sayi", "writeVariable: sayi")), 1, 9)
                Next
                ' A kind word other than normal or randomNumber must give an error instead of
                ' setting x.
                Assert.StartsWith("!HATA!: ""setVariable:""", Script("setVariable: liste x 1"))
            End Sub)
    End Sub

    <Fact>
    Sub WaitWaitsInItsUnit()
        Run(Sub()
                Dim clock = Stopwatch.StartNew()
                Assert.Equal("", Script("wait: millisecond 200"))
                ' The lower bound proves the wait took at least 200 ms; the upper bound leaves
                ' room for a slow run.
                Assert.InRange(clock.ElapsedMilliseconds, 200, 5000)
                ' hour is not an accepted unit and must give an error.
                Assert.StartsWith("!HATA!: ""wait:""", Script("wait: hour 1"))
            End Sub)
    End Sub

    <Fact>
    Sub DownloadFileSendsTheCredentialsAndWritesTheFile()
        Dim port As Integer
        ' A listener bound to port 0 gets a free port from the system. It is stopped at once so
        ' that HttpListener can take that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim url = "http://127.0.0.1:" & port & "/"
        Dim folder = NewFolder()
        Dim seen As New List(Of HttpListenerBasicIdentity)
        Using server As New HttpListener With {.AuthenticationSchemes = AuthenticationSchemes.Basic}
            server.Prefixes.Add(url)
            server.Start()
            Dim serving = Task.Run(Sub()
                                       ' The loop ends after three requests that carry
                                       ' credentials. A request without them gets a 401 with a
                                       ' Basic challenge, so the client retries with credentials,
                                       ' and that first request is not counted.
                                       Do While seen.Count < 3
                                           Dim context = server.GetContext()
                                           If context.User Is Nothing Then
                                               context.Response.StatusCode = 401
                                               context.Response.AddHeader("WWW-Authenticate", "Basic realm=""kuiper""")
                                           Else
                                               seen.Add(CType(context.User.Identity, HttpListenerBasicIdentity))
                                               ' Each body carries the running count, which ties
                                               ' each written file to the order its request arrived
                                               ' in.
                                               Dim body = Encoding.UTF8.GetBytes("veri " & seen.Count)
                                               context.Response.OutputStream.Write(body, 0, body.Length)
                                           End If
                                           context.Response.Close()
                                       Loop
                                   End Sub)
            Run(Sub()
                    ' Rnd(-1) and Randomize(1) put VBMath's sequence at one fixed point, as each start of the program does.
                    Rnd(-1) : Randomize(1)
                    ' manuel takes the user name and password from the line. orangepass is given
                    ' none, and the asserts after the server stops show it sends numbers as both.
                    Assert.Equal("", Script("downloadFile: manuel " & url & "a.txt " & folder & "/a.txt ali gizli",
                                            "downloadFile: orangepass " & url & "b.txt " & folder & "/b.txt"))
                    ' The random sequence is reset to the same point again, yet the final assert
                    ' requires this request's credentials to differ from those of the second
                    ' request.
                    Rnd(-1) : Randomize(1)
                    Assert.Equal("", Script("downloadFile: orangepass " & url & "c.txt " & folder & "/c.txt"))
                    Assert.StartsWith("!HATA!: ""downloadFile:""", Script("downloadFile: ftp " & url & " " & folder & "/d.txt"))
                End Sub)
            ' Waits up to five seconds for the server loop to end, so seen is complete before it
            ' is read after the Using block.
            Assert.True(serving.Wait(5000))
        End Using
        Assert.Equal({"ali", "gizli"}, {seen(0).Name, seen(0).Password})
        Assert.Equal("veri 1", File.ReadAllText(Path.Combine(folder, "a.txt")))
        ' The pattern accepts an optional leading minus, then a digit, then any further digits or
        ' minus signs.
        Assert.Matches("^-?[0-9][-0-9]*$", seen(1).Name)
        Assert.Matches("^-?[0-9][-0-9]*$", seen(1).Password)
        Assert.Equal("veri 2", File.ReadAllText(Path.Combine(folder, "b.txt")))
        Assert.NotEqual(seen(1).Name & " " & seen(1).Password, seen(2).Name & " " & seen(2).Password)
    End Sub

    <Fact>
    Sub ImageCommandsPutTheImageOnTheClipboard()
        Dim file = Path.Combine(NewFolder(), "resim.png")
        ' A 3 by 2 bitmap is saved to give a small image file for the commands to load.
        Using picture As New Bitmap(3, 2)
            picture.Save(file)
        End Using
        Run(Sub()
                ' writeImage: must add no output and printImage: only vbNewLine. Putting text on
                ' the clipboard first means ContainsImage proves that each command replaced it.
                For Each pair In {({"writeImage: ", ""}), ({"printImage: ", vbNewLine})}
                    Clipboard.SetText("eski")
                    Assert.Equal(pair(1), Script(pair(0) & file))
                    Assert.True(Clipboard.ContainsImage())
                Next
            End Sub)
    End Sub

    <Fact>
    Sub ExitClosesTheEditor()
        Run(Sub()
                Dim editor = Forms.Kuiper
                editor.Show()
                ' exit. must end the run so the following print: never writes anything, and it
                ' must dispose the editor.
                Assert.Equal("", Script("exit.", "print: sonra"))
                Assert.True(editor.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub OutputShowsLaterRunsAfterItWasClosed()
        Run(Sub()
                Script("print: a")
                ' After CloseWindow, the next script must show Output again, holding only that
                ' script's own text.
                Forms.Output.CloseWindow.PerformClick()
                Assert.Equal("b" & vbNewLine, Script("print: b"))
                Assert.True(Forms.Output.Visible)
            End Sub)
    End Sub
End Class
