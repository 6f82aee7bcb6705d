Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' My.Forms keeps its default instances per thread, so every test runs its steps on this one
''' thread, and the forms join up as they do in the program.
''' </summary>
Module Ui
    Private ReadOnly Steps As New BlockingCollection(Of Action)
    Private ReadOnly Worker As New Thread(Sub()
                                              For Each s In Steps.GetConsumingEnumerable()
                                                  s()
                                              Next
                                          End Sub)

    ReadOnly Property Forms As Global.PelnoVex.My.MyProject.MyForms
        Get
            Return Global.PelnoVex.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts from new forms: closes the windows that earlier tests left open and the editor, which most tests never show; then runs the body on the forms' thread.</summary>
    Sub Run(body As Action)
        If Worker.ThreadState = ThreadState.Unstarted Then
            Worker.IsBackground = True
            Worker.SetApartmentState(ApartmentState.STA)
            Worker.Start()
        End If
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            Steps.Add(Sub()
                          Try
                              For Each window In Application.OpenForms.Cast(Of Form).ToArray()
                                  window.Close()
                              Next
                              Forms.Kuiper = Nothing
                              body()
                          Catch ex As Exception
                              failure = ExceptionDispatchInfo.Capture(ex)
                          End Try
                          done.Set()
                      End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    ''' <summary>Puts the lines into the editor, runs them with Kodu çalıştır and returns the output.</summary>
    Function Script(ParamArray lines() As String) As String
        Forms.Kuiper.InputBox.Text = String.Join(vbLf, lines)
        Forms.Kuiper.RunCode.PerformClick()
        Return Forms.Output.OutputBox.Text
    End Function

    ''' <summary>Raises a control's Click as a user's click does (picture buttons and their labels).</summary>
    Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function
End Module
