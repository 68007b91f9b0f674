''' <summary>
''' Runs the wizard's forms on one thread of their own, as the program does, and answers the
''' message boxes they open.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)

    Sub New()
        Dim worker As New Thread(Sub()
                                     For Each item In Work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
    End Sub

    ''' <summary>Runs a test's body on the forms' thread; its failure fails the test.</summary>
    Sub OnUi(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>A new start: fresh step instances and empty globals, as when the program opens.</summary>
    Sub Restart()
        For Each page As Form In {form1, form2, form3, form4, form5, forme}
            page.Dispose()
        Next
        form1 = New wfmInstaller_1
        form2 = New wfmInstaller_2
        form3 = New wfmInstaller_3
        form4 = New wfmInstaller_4
        form5 = New wfmInstaller_5
        forme = New wfmInstaller_e
        gsTenkai = Nothing : gsInstall = Nothing : gsLog = Nothing
        gsPassword = Nothing : gsKakunin = Nothing : gsInstans = Nothing
        gsNetwork = Nothing : gsMode = Nothing : gsDBSave = Nothing
        giEndFlg = 0
    End Sub

    ''' <summary>A control that the step inherits from wfmBase, where the tests can't name it.</summary>
    Function Part(form As Form, name As String) As Control
        Return form.Controls(name)
    End Function

    ''' <summary>
    ''' Clicks a step's button while a timer gives each message box it opens the reply; returns
    ''' how many boxes opened.
    ''' </summary>
    Function Click(form As Form, button As String, Optional reply As DialogResult = DialogResult.OK) As Integer
        Dim boxes As Integer = 0
        Using answer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler answer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                            boxes += 1
                                            box.DialogResult = reply
                                        Next
                                    End Sub
            answer.Start()
            DirectCast(Part(form, button), Button).PerformClick()
        End Using
        Return boxes
    End Function

    ''' <summary>Lets the forms handle their window events until the condition holds.</summary>
    Sub Pump(condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>The folder that holds the setup program's stand-in.</summary>
    Function Stubs() As String
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(folder, "stubs", "setup.exe"))
            folder = Path.GetDirectoryName(folder.TrimEnd("/"c))
        Loop
        Return Path.Combine(folder, "stubs")
    End Function
End Module
