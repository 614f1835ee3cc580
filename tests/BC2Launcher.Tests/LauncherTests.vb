Imports System.IO
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the real forms in a test HOME: the test command sets HOME, so Documents\BFBC2 is $HOME/BFBC2.
Public Class LauncherTests
    ''' <summary>
    ''' Each test starts with this folder emptied and refilled by the constructor, so no test sees
    ''' files left by another.
    ''' </summary>
    Private ReadOnly Docs As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "BFBC2")
    ''' <summary>
    ''' Climbs five folders up from the test output directory to the stub script. It is saved as the
    ''' game executable, so a launch runs the script instead of a game.
    ''' </summary>
    Private ReadOnly Stub As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/launch.sh"))
    ''' <summary>
    ''' The tests expect one line in this log per launch, holding that launch's arguments. Its
    ''' absence means nothing was started.
    ''' </summary>
    Private ReadOnly Log As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "launched.log")
    ''' <summary>
    ''' Records each window closed by CloseWhenShown, in closing order. xUnit makes a new class
    ''' instance per test, so this list starts empty in every test.
    ''' </summary>
    Private ReadOnly Shown As New List(Of String)

    ''' <summary>
    ''' Runs before every test. It deletes the log and writes a full settings.ini whose values the
    ''' assertions compare against. No launcher.ini is written, so a test that wants to skip the
    ''' first-launch windows must write its own.
    ''' </summary>
    Public Sub New()
        If Directory.Exists(Docs) Then Directory.Delete(Docs, True)
        Directory.CreateDirectory(Docs)
        File.Delete(Log)
        File.WriteAllText(Path.Combine(Docs, "settings.ini"), "[WindowSettings]
Width=1920
Height=1080
Fullscreen=true
RefreshRate=75
VSync=false
[Sound]
Quality=medium
VoipEnable=false
SpeakerCount=6
[Graphics]
Effects=low
Soldiers=medium
Vehicles=high
Overgrowth=low
Undergrowth=medium
StaticObjects=high
Terrain=low
Shadows=medium
Bloom=false
HSAO=true
MSAA=3
Water=high
MainQuality=custom
Texture=low
DxVersion=10
Aniso=1
Detail=medium
RenderAheadLimit=2
Fov=55")
    End Sub

    ' Closes the next window titled caption once it shows, noting "caption: text" (a message box's own text).
    Private Sub CloseWhenShown(caption As String)
        ' A Tick handler runs on the UI thread while messages are pumped, so it can reach a modal
        ' window whose Show call has not returned. It polls every 50 ms.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' A form can sit in OpenForms before it is visible, so only a visible one with the
                ' caption counts.
                For Each f As Form In Application.OpenForms
                    If f.Text = caption AndAlso f.Visible Then
                        ' Stopping here means each call closes exactly one window. Two calls with
                        ' the same caption, as in the save-without-executable test, close two
                        ' windows in turn.
                        timer.Dispose()
                        ' Only a form type with a private msgbox_text field yields text. For any
                        ' other form, such as Launcher Options, the field is Nothing and just the
                        ' caption is recorded.
                        Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        Shown.Add(caption & If(text Is Nothing, "", ": " & CStr(text.GetValue(f))))
                        ' Closing ends the modal loop, so the code that opened the window carries
                        ' on.
                        f.Close()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Show runs the form's loading, which reads the ini files and can open the first-launch
    ''' windows before this returns.
    ''' </summary>
    Private Function OpenMain() As BC2Launcher.frmMain
        Dim main As New BC2Launcher.frmMain()
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' The Success closer is armed before the click because Save shows a modal message, and
    ''' PerformClick would not return until it closes.
    ''' </summary>
    Private Sub SaveOptions(check As CheckBox, box As TextBox, options As BC2Launcher.frmOptions)
        check.Checked = True
        box.Text = Stub
        CloseWhenShown("Success")
        options.btnSave.PerformClick()
    End Sub

    <Fact>
    Public Sub Start_ShowsEverySettingFromSettingsIni()
        ' A launcher.ini is present so the main form opens without the first-launch windows.
        File.WriteAllText(Path.Combine(Docs, "launcher.ini"), "[LauncherSettings]" & vbLf & "Type=0" & vbLf & "Exe=" & Stub)
        Using main = OpenMain()
            ' Each expected value is the constructor's settings.ini value for the matching key.
            Assert.Equal({"1920", "1080", "75", "55", "6"}, {main.BoxWidth.Text, main.boxHeight.Text, main.boxRefresh.Text, main.boxFOV.Text, main.boxSpeakers.Text})
            Assert.Equal({"false", "true", "10", "medium", "false"}, {main.comboVsync.Text, main.comboFS.Text, main.comboDX.Text, main.comboSQ.Text, main.comboVOIP.Text})
            Assert.Equal({"custom", "low", "medium", "high", "low", "medium", "high", "low", "medium", "false", "true", "high", "low", "medium"},
                         {main.comboMainQuality.Text, main.comboEffects.Text, main.comboSoldiers.Text, main.comboVehicles.Text, main.comboOvergrowth.Text,
                          main.comboUndergrowth.Text, main.comboStatic.Text, main.comboTerrain.Text, main.comboShadows.Text, main.comboBloom.Text,
                          main.comboHSAO.Text, main.comboWater.Text, main.comboTextures.Text, main.comboDetails.Text})
            ' MSAA=3 and Aniso=1 become the slider positions directly.
            Assert.Equal({3, 1}, {main.slideAA.Value, main.slideAF.Value})
        End Using
        ' A blank line, a comment line and missing keys, among them a slider's.
        File.WriteAllText(Path.Combine(Docs, "settings.ini"), "[WindowSettings]" & vbLf & "Width=1280" & vbLf & vbLf & "; a comment" & vbLf & "Height=720")
        Using main = OpenMain()
            ' Missing keys leave a box empty and a slider at 0. The blank and comment lines are
            ' skipped without error.
            Assert.Equal({"1280", "720", ""}, {main.BoxWidth.Text, main.boxHeight.Text, main.boxFOV.Text})
            Assert.Equal({0, 0}, {main.slideAA.Value, main.slideAF.Value})
        End Using
    End Sub

    <Fact>
    Public Sub FirstLaunch_ShowsMessageThenLauncherOptions()
        ' Both closers must be armed before OpenMain, since the two windows open during it. The
        ' recorded order shows the message comes first.
        CloseWhenShown("First Launch")
        CloseWhenShown("Launcher Options")
        Using main = OpenMain()
            Assert.Equal(2, Shown.Count)
            Assert.StartsWith("First Launch: It appears that this is the first time you've used", Shown(0))
            Assert.Equal("Launcher Options", Shown(1))
            ' Settings are still loaded after the options window closes.
            Assert.Equal("1920", main.BoxWidth.Text)
        End Using
        ' No BFBC2 folder at all: the same two windows, and empty settings.
        Directory.Delete(Docs, True)
        CloseWhenShown("First Launch")
        CloseWhenShown("Launcher Options")
        Using main = OpenMain()
            ' Shown keeps the first pass's two entries, so 4 means two more windows opened.
            Assert.Equal(4, Shown.Count)
            Assert.Equal("", main.BoxWidth.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LauncherOptions_OneTypeAtATime_SavedAndShownAgain()
        Directory.Delete(Docs, True) ' Save makes the missing BFBC2 folder
        Using options As New BC2Launcher.frmOptions()
            options.Show()
            ' Checking one type unchecks the others, disables their box and browse button, and
            ' clears the text of a box that loses its check.
            options.chkRetail.Checked = True
            options.boxRetail.Text = "game.exe"
            options.chkEADM.Checked = True
            Assert.Equal({False, False, True}, {options.chkRetail.Checked, options.chkSteam.Checked, options.chkEADM.Checked})
            Assert.Equal({False, False, True}, {options.boxRetail.Enabled, options.boxSteam.Enabled, options.boxEADM.Enabled})
            Assert.Equal({False, False, True}, {options.btnBrowseRetail.Enabled, options.btnBrowseSteam.Enabled, options.btnBrowseEADM.Enabled})
            Assert.Equal("", options.boxRetail.Text)
            ' Steam is saved as Type=1. Index order in the launch test gives Retail 0, Steam 1,
            ' EADM 2.
            SaveOptions(options.chkSteam, options.boxSteam, options)
        End Using
        Assert.Equal({"Success: Launcher options successfully saved!"}, Shown)
        Assert.Equal({"[LauncherSettings]", "Type=1", "Exe=" & Stub}, File.ReadAllLines(Path.Combine(Docs, "launcher.ini")))
        ' Trailing blank lines must not stop the saved type and path from loading.
        File.AppendAllText(Path.Combine(Docs, "launcher.ini"), vbLf & vbLf) ' a blank line, skipped
        Using options As New BC2Launcher.frmOptions()
            options.Show()
            Assert.True(options.chkSteam.Checked)
            Assert.Equal(Stub, options.boxSteam.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LauncherOptions_SaveWithoutExecutable_WritesNothing()
        Using options As New BC2Launcher.frmOptions()
            options.Show()
            ' Armed before each click. With Retail checked but its box empty, the second save is
            ' refused the same way.
            CloseWhenShown("Error")
            options.btnSave.PerformClick()
            options.chkRetail.Checked = True
            CloseWhenShown("Error")
            options.btnSave.PerformClick()
        End Using
        Assert.Equal({"Error: You have to chose the executable before saving!", "Error: You have to chose the executable before saving!"}, Shown)
        ' Neither refused save creates launcher.ini.
        Assert.False(File.Exists(Path.Combine(Docs, "launcher.ini")))
    End Sub

    <Fact>
    Public Sub SaveSettings_WritesTheWindowsValues()
        File.WriteAllText(Path.Combine(Docs, "launcher.ini"), "[LauncherSettings]" & vbLf & "Type=0" & vbLf & "Exe=" & Stub)
        Using main = OpenMain()
            main.BoxWidth.Text = "2560"
            main.comboShadows.Text = "low"
            main.slideAA.Value = 6
            ' Save recreates the folder and writes every key from the controls. Unchanged keys
            ' keep the values loaded from the deleted file, and only Width, Shadows and MSAA
            ' differ.
            Directory.Delete(Docs, True) ' Save makes the missing BFBC2 folder
            CloseWhenShown("Success")
            main.btnSave.PerformClick()
        End Using
        Assert.Equal({"Success: Settings have been successfully saved!"}, Shown)
        ' Keys are written in the same sections and order as the constructor's file.
        Assert.Equal({"[WindowSettings]", "Width=2560", "Height=1080", "Fullscreen=true", "RefreshRate=75", "VSync=false",
                      "[Sound]", "Quality=medium", "VoipEnable=false", "SpeakerCount=6",
                      "[Graphics]", "Effects=low", "Soldiers=medium", "Vehicles=high", "Overgrowth=low", "Undergrowth=medium",
                      "StaticObjects=high", "Terrain=low", "Shadows=low", "Bloom=false", "HSAO=true", "MSAA=6", "Water=high",
                      "MainQuality=custom", "Texture=low", "DxVersion=10", "Aniso=1", "Detail=medium", "RenderAheadLimit=2", "Fov=55"},
                     File.ReadAllLines(Path.Combine(Docs, "settings.ini")))
    End Sub

    <Fact>
    Public Sub Launch_StartsTheSavedInstallWithItsArguments()
        File.WriteAllText(Path.Combine(Docs, "launcher.ini"), "[LauncherSettings]" & vbLf & "Type=0" & vbLf & "Exe=" & Stub)
        Using main = OpenMain()
            ' Each round saves one install type with the stub as its executable, then launches it
            ' from the already open main form.
            For Each type In {0, 1, 2}
                Using options As New BC2Launcher.frmOptions()
                    options.Show()
                    SaveOptions({options.chkRetail, options.chkSteam, options.chkEADM}(type), {options.boxRetail, options.boxSteam, options.boxEADM}(type), options)
                End Using
                File.AppendAllText(Path.Combine(Docs, "launcher.ini"), vbLf & vbLf) ' a blank line, skipped
                ' The main form reads launcher.ini at click time, so each round launches the type
                ' just saved.
                main.btnLaunch.PerformClick()
                ' The stub runs as a separate process, so this waits up to ten seconds for the log
                ' to reach type + 1 lines. On timeout the final assert reports the shortfall.
                Dim deadline = DateTime.Now.AddSeconds(10)
                While (Not File.Exists(Log) OrElse File.ReadAllLines(Log).Length <= type) AndAlso DateTime.Now < deadline
                    Threading.Thread.Sleep(50)
                End While
            Next
        End Using
        ' Retail passes no arguments, which gives an empty line. Steam and EADM each pass their
        ' own argument string.
        Assert.Equal({"", "-applaunch 24960", "-eadcommand:?cmd=agent_task_add&taskId=TASK_LAUNCH_VAULT&allowDuplicates=1"}, File.ReadAllLines(Log))
    End Sub

    <Fact>
    Public Sub Launch_WithoutLauncherOptions_ShowsErrorAndStartsNothing()
        File.WriteAllText(Path.Combine(Docs, "launcher.ini"), "[LauncherSettings]" & vbLf & "Type=0" & vbLf & "Exe=" & Stub)
        Using main = OpenMain()
            ' The file is removed after the form has loaded, which shows the check happens when
            ' Launch is clicked.
            File.Delete(Path.Combine(Docs, "launcher.ini"))
            CloseWhenShown("Error")
            main.btnLaunch.PerformClick()
        End Using
        ' Gives a wrongly started stub time to write the log before its absence is asserted.
        Threading.Thread.Sleep(500)
        Assert.Equal({"Error: Please click on 'Launcher Options' first!"}, Shown)
        Assert.False(File.Exists(Log))
    End Sub

    <Fact>
    Public Sub LauncherOptionsButton_OpensLauncherOptions()
        File.WriteAllText(Path.Combine(Docs, "launcher.ini"), "[LauncherSettings]" & vbLf & "Type=1" & vbLf & "Exe=" & Stub)
        Using main = OpenMain()
            main.btnOptions.PerformClick()
            ' PerformClick returns with the options window open and visible. Single fails unless
            ' exactly one such window is visible.
            Application.OpenForms.OfType(Of BC2Launcher.frmOptions)().Single(Function(f) f.Visible).Close()
        End Using
    End Sub

    <Fact>
    Public Sub FovCalculator_GivesHorizontalFieldOfView()
        ' The form fills its boxes from settings.ini.
        Using fov As New BC2Launcher.frmFov()
            fov.Show()
            Assert.Equal({"1920", "1080", "55"}, {fov.boxWidth.Text, fov.boxHeight.Text, fov.boxFov.Text})
            fov.btnCalculate.PerformClick()
            ' 2·atan(tan(55°/2)·1920/1080) = 2·atan(0.9255) ≈ 85.57, horizontal from the 55°
            ' vertical at 16:9. With 70°, 2·atan(0.7002·1.7778) ≈ 102.45.
            Assert.Equal("85.57", fov.boxHFov.Text)
            fov.boxFov.Text = "70"
            fov.btnCalculate.PerformClick()
            Assert.Equal("102.45", fov.boxHFov.Text)
        End Using
        ' A blank line, a comment line and a missing key; then no settings.ini at all.
        File.WriteAllText(Path.Combine(Docs, "settings.ini"), "[WindowSettings]" & vbLf & "Width=1280" & vbLf & vbLf & "; a comment" & vbLf & "Height=720")
        Using fov As New BC2Launcher.frmFov()
            fov.Show()
            ' The missing Fov key leaves its box empty.
            Assert.Equal({"1280", "720", ""}, {fov.boxWidth.Text, fov.boxHeight.Text, fov.boxFov.Text})
        End Using
        Directory.Delete(Docs, True)
        Using fov As New BC2Launcher.frmFov()
            fov.Show()
            ' With no settings.ini at all, every box stays empty and the form still opens.
            Assert.Equal({"", "", ""}, {fov.boxWidth.Text, fov.boxHeight.Text, fov.boxFov.Text})
        End Using
    End Sub
End Class
