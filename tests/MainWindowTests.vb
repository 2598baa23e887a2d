''' <summary>
''' Drives the MDI main window through its menu items and toolbar buttons, then checks which child
''' screens are open, active or disposed. Each test starts the program inside Ui.Run and reaches the
''' screens through Forms, calling Ui.Pump before checks that follow closing or moving between
''' screens. The tutorial and Up tests walk the navigation chain: the tutorial's tabs, a step back
''' up to its organize stage, organize up to home, and Next from a screen outside the chains on to
''' Work on tasks. The last two tests change the shared My.Settings background colour, so one puts
''' it back in Finally and the other reloads it before and after.
''' </summary>
Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartUpOpensHomeWithTodaysDateAndLoadsTasks()
        TestDb.AddTask("Water the plants")
        Ui.Run(Sub()
                   StartMain()
                   Dim main = Forms.frmMain
                   Assert.Contains(Forms.frmHome, main.MdiChildren)
                   Assert.Equal(Today.ToLongDateString(), main.sslDate.Text)
                   ' The task was added before start-up, so finding it in the main window's data
                   ' set shows the tasks were loaded at start.
                   Assert.Equal({"Water the plants"}, TestDb.Titles(main.TaskDBDataSet.Tasks))
               End Sub)
    End Sub

    <Fact>
    Public Sub TutorialStepsWithNextAndBackAndHandsOnToImport()
        Ui.Run(Sub()
                   StartMain()
                   Dim main = Forms.frmMain
                   main.tsbTutorial.PerformClick()
                   Dim tutorial = Forms.frmTutorial
                   Assert.Same(tutorial, main.ActiveMdiChild)
                   main.tsbNext.PerformClick()
                   ' Next moves the tutorial one tab on, to index 1, and Back returns it to the
                   ' tpSections tab.
                   Assert.Equal(1, tutorial.TabControl1.SelectedIndex)
                   main.tsbBack.PerformClick()
                   Assert.Same(tutorial.tpSections, tutorial.TabControl1.SelectedTab)

                   ' From the FAQ tab, Next leaves the tutorial. After the pump, the import screen
                   ' is active, the tutorial is disposed, and the organize hub is on its tpQuick
                   ' tab.
                   tutorial.TabControl1.SelectedTab = tutorial.tpFAQ
                   main.tsbNext.PerformClick()
                   Ui.Pump()
                   Assert.Equal("frmImportTasks", main.ActiveMdiChild.Name)
                   Assert.True(tutorial.IsDisposed)
                   Assert.Same(Forms.frmOrganize.tpQuick, Forms.frmOrganize.TabControl1.SelectedTab)
               End Sub)
    End Sub

    <Fact>
    Public Sub UpGoesFromAStepToItsStageAndFromOrganizeToHome()
        Ui.Run(Sub()
                   StartMain()
                   Dim main = Forms.frmMain
                   main.msiAssignTaskRepeats.PerformClick()
                   Dim stepForm = Forms.frmAssignTasksRepeats
                   ' Up from the repeats step disposes it and shows organize on tpCompletion. A
                   ' second Up from organize shows home.
                   main.tsbUp.PerformClick()
                   Ui.Pump()
                   Assert.True(stepForm.IsDisposed)
                   Assert.Same(Forms.frmOrganize, main.ActiveMdiChild)
                   Assert.Same(Forms.frmOrganize.tpCompletion, Forms.frmOrganize.TabControl1.SelectedTab)
                   main.tsbUp.PerformClick()
                   Assert.Same(Forms.frmHome, main.ActiveMdiChild)
               End Sub)
    End Sub

    <Fact>
    Public Sub NextOnAScreenOutsideTheChainsGoesOnToWorkOnTasks()
        Ui.Run(Sub()
                   StartMain()
                   Dim main = Forms.frmMain
                   main.msiFindTaskCategories.PerformClick()
                   Dim categories = Forms.frmFindCategoriesTasks
                   main.tsbNext.PerformClick()
                   Ui.Pump()
                   Assert.True(categories.IsDisposed)
                   Assert.Same(Forms.frmWorkOnTasks, main.ActiveMdiChild)
               End Sub)
    End Sub

    <Fact>
    Public Sub CloseAllLeavesTheHomeScreen()
        Ui.Run(Sub()
                   StartMain()
                   Dim main = Forms.frmMain
                   main.msiFindTasks.PerformClick()
                   main.msiWorkOnTasks.PerformClick()
                   ' Home plus the two screens opened above makes three children.
                   Assert.Equal(3, main.MdiChildren.Length)
                   main.msiCloseAll.PerformClick()
                   Ui.Pump()
                   Assert.Equal({Forms.frmHome}, main.MdiChildren)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackgroundColorSettingRepaintsOpenScreens()
        ' The saved colour is put back in Finally, so a failed assertion does not leave MistyRose
        ' for later tests that share the settings.
        Dim original As Color = DraroRel.My.MySettings.Default.FormBackColor
        Try
            Ui.Run(Sub()
                       StartMain()
                       Forms.frmMain.msiWorkOnTasks.PerformClick()
                       DraroRel.My.MySettings.Default.FormBackColor = Color.MistyRose
                       Ui.Pump()
                       ' The colour is changed while Work on tasks is already open, so after the
                       ' pump the open screen must have taken it.
                       Assert.Equal(Color.MistyRose, Forms.frmWorkOnTasks.BackColor)
                   End Sub)
        Finally
            DraroRel.My.MySettings.Default.FormBackColor = original
        End Try
    End Sub

    <Fact>
    Public Sub BackgroundColorLeftAtItsDefaultIsTheDefaultAfterAPlainExit()
        Dim settings = DraroRel.My.MySettings.Default
        ' As at a first start: nothing saved, so the colour is the setting's default.
        settings.Reload()
        settings.PropertyValues("FormBackColor").SerializedValue = Nothing
        Ui.Run(Sub()
                   StartMain()
                   ' A plain exit saves the settings, and the next start reads them.
                   Forms.frmMain.Close()
               End Sub)
        settings.Reload()
        ' Reload rereads what the exit stored, so Lavender here is the value that survived the
        ' save.
        Assert.Equal(Color.Lavender, settings.FormBackColor)
    End Sub
End Class
