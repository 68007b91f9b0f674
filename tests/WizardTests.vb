<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the wizard's shared step instances through their own buttons, each test from a new start.
''' </summary>
Public Class WizardTests

    ''' <summary>
    ''' Each test starts with Restart on the forms' thread, which disposes every step and clears the
    ''' globals. Without it, a step left visible or a value stored by an earlier test would carry
    ''' over, because all tests share these step instances and globals.
    ''' </summary>
    Public Sub New()
        OnUi(AddressOf Restart)
    End Sub

    <Fact>
    Public Sub StartOpensStepOneWithBackDisabled()
        OnUi(Sub()
                 ' Both values start as ones the asserts reject, so if the timer never saw form1
                 ' visible, the test fails instead of passing.
                 Dim title As String = Nothing
                 Dim backEnabled As Boolean = True
                 ' Application.Run blocks this thread until the main form closes. The timer runs
                 ' on the same thread, reads step 1's title and Back state once it is shown, and
                 ' then closes it, which ends Run; without that Close the test would never return.
                 Using watch As New System.Windows.Forms.Timer With {.Interval = 50}
                     AddHandler watch.Tick, Sub()
                                                If form1.Visible Then
                                                    title = Part(form1, "lblTitle").Text
                                                    backEnabled = Part(form1, "cmdBack").Enabled
                                                    form1.Close()
                                                End If
                                            End Sub
                     watch.Start()
                     MSDE2000InstallerNET.My.MyProject.Application.Run(New String() {})
                 End Using
                 Assert.Equal("MSDE2000本体の展開", title)
                 Assert.False(backEnabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub CancelAsksAndOnYesShowsTheAbortedEndScreen()
        OnUi(Sub()
                 form3.Show()
                 ' The confirmation box is answered No first: exactly one box opens, step 3 stays,
                 ' and no end screen appears.
                 Assert.Equal(1, Click(form3, "cmdCancel", DialogResult.No))
                 Assert.True(form3.Visible)
                 Assert.False(forme.Visible)

                 ' Answered Yes, step 3 hides and the shared end screen shows the same title the
                 ' end-screen test expects for giEndFlg 0.
                 Assert.Equal(1, Click(form3, "cmdCancel", DialogResult.Yes))
                 Assert.False(form3.Visible)
                 Assert.True(forme.Visible)
                 Assert.Equal("インストールは中断されました", Part(forme, "lblTitle").Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub StepTwoStoresFoldersAndLogThenShowsStepThree()
        OnUi(Sub()
                 form1.Show()
                 Click(form1, "cmdNext")
                 Assert.True(form2.Visible)
                 ' The extracted folder must exist and hold something, so it points at the folder
                 ' returned by Stubs, which contains setup.exe.
                 form2.txtTenkai.Text = Stubs()
                 ' The padded install path is stored trimmed, so " /opt/msde " becomes "/opt/msde"
                 ' in gsInstall.
                 form2.txtInstallPath.Text = " /opt/msde "
                 form2.rbnYes.Checked = True
                 form2.txtLog.Text = "/tmp/msde.log"

                 ' Zero boxes means every check passed without a warning before step 3 was shown.
                 Assert.Equal(0, Click(form2, "cmdNext"))
                 Assert.Equal(Stubs(), gsTenkai)
                 Assert.Equal("/opt/msde", gsInstall)
                 Assert.Equal("/tmp/msde.log", gsLog)
                 Assert.True(form3.Visible)
                 Assert.False(form2.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub StepTwoRefusesAMissingExtractedFolderOrInstallFolder()
        ' A folder under a new GUID name, so it exists but holds nothing.
        Dim empty = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        OnUi(Sub()
                 form2.Show()
                 ' Three refused entries, each opening one box: spaces only, a path that does not
                 ' exist, and an existing but empty folder.
                 For Each extracted In {"  ", Path.Combine(empty, "missing"), empty}
                     form2.txtTenkai.Text = extracted
                     Assert.Equal(1, Click(form2, "cmdNext"))
                 Next
                 form2.txtTenkai.Text = Stubs()
                 ' An install folder of only spaces is refused even with a valid extracted folder.
                 ' gsInstall and gsLog stay Nothing as Restart left them, so nothing is stored
                 ' until every check passes.
                 form2.txtInstallPath.Text = " "
                 Assert.Equal(1, Click(form2, "cmdNext"))
                 Assert.Null(gsInstall)
                 Assert.Null(gsLog)
                 Assert.True(form2.Visible)
                 Assert.False(form3.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub StepThreeStoresPasswordAndInstanceThenShowsStepFour()
        OnUi(Sub()
                 form3.Show()
                 form3.txtPassword.Text = "s3cret"
                 form3.txtKakunin.Text = "s3cret"
                 ' An empty instance name is accepted and stored as "" rather than refused.
                 form3.txtInstance.Text = ""

                 Assert.Equal(0, Click(form3, "cmdNext"))
                 Assert.Equal("s3cret", gsPassword)
                 Assert.Equal("s3cret", gsKakunin)
                 Assert.Equal("", gsInstans)
                 Assert.True(form4.Visible)
                 Assert.False(form3.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub StepThreeRefusesAnEmptyOrUnmatchedPassword()
        OnUi(Sub()
                 form3.Show()
                 ' Each entry holds the password, the confirmation and the box that should have
                 ' focus after the warning. Spaces only return focus to the password, and an empty
                 ' confirmation returns it to the confirmation. A trailing space counts as a
                 ' mismatch, so the two texts are compared as typed, and focus returns to the
                 ' password.
                 For Each entry In {({" ", " ", form3.txtPassword}), ({"s3cret", "", form3.txtKakunin}), ({"s3cret", "s3cret ", form3.txtPassword})}
                     form3.txtPassword.Text = CStr(entry(0))
                     form3.txtKakunin.Text = CStr(entry(1))
                     Assert.Equal(1, Click(form3, "cmdNext"))
                     Assert.Same(entry(2), form3.ActiveControl)
                 Next
                 Assert.Null(gsPassword)
                 Assert.Null(gsKakunin)
                 Assert.True(form3.Visible)
                 Assert.False(form4.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub StepFourStoresOptionsThenShowsStepFive()
        OnUi(Sub()
                 form4.Show()
                 ' Network on is stored as "0" and rbnNinsyoAll as "SQL"; the opposite choices
                 ' made after Back give "1" and "".
                 form4.rbnNetOn.Checked = True
                 form4.rbnNinsyoAll.Checked = True
                 form4.txtDBPath.Text = "/srv/data"

                 Click(form4, "cmdNext")
                 Assert.Equal("0", gsNetwork)
                 Assert.Equal("SQL", gsMode)
                 Assert.Equal("/srv/data", gsDBSave)
                 Assert.True(form5.Visible)

                 ' Back from step 5 returns to the same form4 instance, so changing its buttons
                 ' and pressing Next again overwrites the stored globals.
                 Click(form5, "cmdBack")
                 form4.rbnNetOff.Checked = True
                 form4.rbnNinsyoWin.Checked = True
                 Click(form4, "cmdNext")
                 Assert.Equal("1", gsNetwork)
                 Assert.Equal("", gsMode)
             End Sub)
    End Sub

    <Fact>
    Public Sub StepFourLoadsTheStoredOptionsOrFallsBackToTheInstallFolder()
        OnUi(Sub()
                 ' Fresh step 4 instances are used instead of the shared one, so each reads the
                 ' globals as they are set just before it is shown.
                 gsInstall = "/opt/msde"
                 ' gsNetwork "1" checks network off, gsMode "SQL" checks rbnNinsyoAll, and a
                 ' non-empty gsDBSave fills the data folder box.
                 gsNetwork = "1" : gsMode = "SQL" : gsDBSave = "/srv/data"
                 Using stored As New wfmInstaller_4
                     stored.Show()
                     Assert.True(stored.rbnNetOff.Checked)
                     Assert.True(stored.rbnNinsyoAll.Checked)
                     Assert.Equal("/srv/data", stored.txtDBPath.Text)
                 End Using
                 ' With gsNetwork "0", gsMode "" and an empty gsDBSave, the data folder box falls
                 ' back to gsInstall.
                 gsNetwork = "0" : gsMode = "" : gsDBSave = ""
                 Using fallback As New wfmInstaller_4
                     fallback.Show()
                     Assert.True(fallback.rbnNetOn.Checked)
                     Assert.True(fallback.rbnNinsyoWin.Checked)
                     Assert.Equal("/opt/msde", fallback.txtDBPath.Text)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub StepFiveShowsEverySettingInWordsOnEachReturn()
        OnUi(Sub()
                 gsTenkai = "/media/msde" : gsInstall = "/opt/msde" : gsInstans = "SHOP"
                 gsNetwork = "1" : gsMode = "SQL" : gsLog = "" : gsDBSave = ""
                 form5.Show()
                 ' The labels are filled after the form is shown, so Pump waits until lblPara4 no
                 ' longer holds its initial text.
                 Pump(Function() form5.lblPara4.Text <> "lblPara4")
                 Assert.Equal("/media/msde", form5.lblPara1.Text)
                 Assert.Equal("/opt/msde", form5.lblPara2.Text)
                 Assert.Equal("SHOP", form5.lblPara3.Text)
                 Assert.Equal("無効", form5.lblPara4.Text)
                 Assert.Equal("混合モード", form5.lblPara5.Text)
                 ' An empty gsDBSave and an empty gsLog show fixed wording instead of a path.
                 Assert.Equal("「ｲﾝｽﾄｰﾙﾌｫﾙﾀﾞ」", form5.lblPara6.Text)
                 Assert.Equal("出力しない", form5.lblPara7.Text)
                 Assert.Equal("実行", Part(form5, "cmdNext").Text)

                 ' The labels are rebuilt on every return to step 5, not only on first show. The
                 ' new step 4 choices and a log path set directly in gsLog both appear on the next
                 ' visit.
                 Click(form5, "cmdBack")
                 Pump(Function() Form.ActiveForm Is form4)
                 form4.rbnNetOn.Checked = True
                 form4.rbnNinsyoWin.Checked = True
                 form4.txtDBPath.Text = "/srv/data"
                 gsLog = "/tmp/msde.log"
                 Click(form4, "cmdNext")
                 Pump(Function() form5.lblPara4.Text = "有効")
                 Assert.Equal("有効", form5.lblPara4.Text)
                 Assert.Equal("Windows認証", form5.lblPara5.Text)
                 Assert.Equal("/srv/data", form5.lblPara6.Text)
                 Assert.Equal("/tmp/msde.log", form5.lblPara7.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ExecuteRunsSetupWithTheSettingsAndShowsTheEndScreen()
        ' The assertion reads back this log file, one argument per line, as received by the
        ' setup.exe that Stubs locates.
        Dim log = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".log")
        OnUi(Sub()
                 ' gsTenkai names the folder from which setup.exe is run.
                 gsTenkai = Stubs() : gsInstall = "/opt/msde" : gsLog = log
                 gsPassword = "s3cret" : gsInstans = "SHOP" : gsNetwork = "1" : gsMode = "SQL" : gsDBSave = "/srv/data"
                 form5.Show()
                 Click(form5, "cmdNext")
                 ' Once setup returns, step 5 gives way to the end screen showing the completed
                 ' title.
                 Assert.True(forme.Visible)
                 Assert.Equal("インストールは完了しました", Part(forme, "lblTitle").Text)
             End Sub)
        ' Mono splits the line with shell rules, so the two folders, each ending in \", arrive as one.
        Assert.Equal({"SAPWD=s3cret", "INSTANCENAME=SHOP", "DISABLENETWORKPROTOCOLS=1", "SECURITYMODE=SQL",
                      "DATADIR=/srv/data"" TARGETDIR=/opt/msde""", "/L*v", log}, File.ReadAllLines(log))
    End Sub

    <Fact>
    Public Sub ExecutePassesOnlyTheSwitchesThatWereChosen()
        ' Console.Out is swapped for a StringWriter to capture the run's output. It is restored in
        ' Finally, so a failure does not leave later tests writing into this writer.
        Dim output As New StringWriter()
        Dim console = System.Console.Out
        System.Console.SetOut(output)
        Try
            OnUi(Sub()
                     gsTenkai = Stubs() : gsInstall = "" : gsLog = "" : gsDBSave = ""
                     gsPassword = "s3cret" : gsInstans = "" : gsNetwork = "0" : gsMode = ""
                     form5.Show()
                     Click(form5, "cmdNext")
                 End Sub)
        Finally
            System.Console.SetOut(console)
        End Try
        ' Only the password, instance and network switches appear. An empty gsMode, gsDBSave,
        ' gsInstall or gsLog adds no switch, while an empty instance name still produces
        ' INSTANCENAME=.
        Assert.Equal({"SAPWD=s3cret", "INSTANCENAME=", "DISABLENETWORKPROTOCOLS=0"},
                     output.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub EndScreenTellsAbortedCompleteOrCompleteWithLog()
        OnUi(Sub()
                 ' Each row gives giEndFlg, gsLog, the expected title and the expected message.
                 ' Flag 0 shows the aborted texts even with a log path, and flag 1 with a log path
                 ' adds a further sentence to the message.
                 For Each ending In {({0, "/tmp/msde.log", "インストールは中断されました", "MSDE2000はインストールされずに中断されました。"}),
                                     ({1, "", "インストールは完了しました", "MSDE2000のインストールは完了しました。"}),
                                     ({1, "/tmp/msde.log", "インストールは完了しました", "MSDE2000のインストールは完了しました。ログファイルを参照してください。"})}
                     giEndFlg = CInt(ending(0))
                     gsLog = CStr(ending(1))
                     ' A new end screen is built for each row because its texts are set from the
                     ' globals when it is shown.
                     Using screen As New wfmInstaller_e
                         screen.Show()
                         Assert.Equal(ending(2), Part(screen, "lblTitle").Text)
                         Assert.Equal(ending(3), screen.lblStr.Text)
                     End Using
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub BackReturnsToEachEarlierStepWithItsEntries()
        OnUi(Sub()
                 ' The test walks forward through every step with entries, then presses Back from
                 ' each; the same shared instances return with their text still in place.
                 form1.Show()
                 Click(form1, "cmdNext")
                 form2.txtTenkai.Text = Stubs()
                 form2.txtInstallPath.Text = "/opt/msde"
                 Click(form2, "cmdNext")
                 form3.txtPassword.Text = "s3cret"
                 form3.txtKakunin.Text = "s3cret"
                 Click(form3, "cmdNext")
                 form4.txtDBPath.Text = "/srv/data"
                 Click(form4, "cmdNext")

                 Click(form5, "cmdBack")
                 Assert.True(form4.Visible)
                 Assert.Equal("/srv/data", form4.txtDBPath.Text)
                 Click(form4, "cmdBack")
                 Assert.True(form3.Visible)
                 Assert.Equal("s3cret", form3.txtKakunin.Text)
                 Click(form3, "cmdBack")
                 Assert.True(form2.Visible)
                 Assert.Equal("/opt/msde", form2.txtInstallPath.Text)
                 ' Back from step 2 shows form1 again, the instance MyApplication makes the main
                 ' form.
                 Click(form2, "cmdBack")
                 Assert.True(form1.Visible)
                 Assert.False(form2.Visible)
             End Sub)
    End Sub
End Class
