' Loads game settings from settings.ini in the user's Documents\BFBC2 folder into the form's
' controls, writes the controls back to that file, and starts a program named in launcher.ini.
' Both ini files go through the same reader: the first line is skipped, every later "key=value"
' line not starting with "[" is appended to a pair of parallel arrays, and a linear lookup finds a
' key's value. Launch refuses to run until launcher.ini exists, and on first load the options form
' is shown modally before the settings are read.
Imports System.IO
Public Class frmMain
	''' <summary>
	''' params and values are parallel arrays: values(i) belongs to params(i). They are filled from
	''' settings.ini by frmMain_Load and read by getValue.
	''' </summary>
	Dim params() As String = {}
	Dim values() As String = {}
	''' <summary>
	''' Filled from launcher.ini on each Launch click and read by getValueL.
	''' </summary>
	Dim paramsL() As String = {}
	Dim valuesL() As String = {}

	Private Sub btnLaunch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLaunch.Click
		Dim path As String = Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\BFBC2\"
		Dim launcherFile As String = path & "launcher.ini"

		If Not File.Exists(launcherFile) Then
			MessageBox.Show("Please click on 'Launcher Options' first!", "Error")
		ElseIf File.Exists(launcherFile) Then
			Dim line As String
			Using fs As StreamReader = File.OpenText(launcherFile)
				' The first line is read and dropped whatever it holds, so a key on the first line
				' is never seen.
				line = fs.ReadLine()
				' The arrays are cleared on every click, so edits to launcher.ini since the last
				' click are picked up and keys are not added twice.
				paramsL = New String() {}
				valuesL = New String() {}
				While Not fs.EndOfStream
					line = fs.ReadLine()
					' Contains is tested first, so Substring is only reached for a line with at
					' least one character.
					If line.Contains("=") AndAlso line.Substring(0, 1) <> "[" Then
						' An empty array has an upper bound of -1, so the first ReDim gives one
						' element at index 0. Each later key grows both arrays by one.
						ReDim Preserve paramsL(paramsL.GetUpperBound(0) + 1)
						ReDim Preserve valuesL(valuesL.GetUpperBound(0) + 1)
						paramsL(paramsL.GetUpperBound(0)) = line.Split(CChar("="))(0)
						valuesL(valuesL.GetUpperBound(0)) = line.Split(CChar("="))(1)
					End If
				End While
			End Using
			' Type is compared with numbers, so its text is converted: "0" starts Exe on its own,
			' "1" and "2" start it with a fixed argument string, and any other number starts
			' nothing.
			Dim type As String = getValueL("Type")
			If type = 0 Then
				Dim client As New Process()
				' Exe is expected to be a full path or a name the system can resolve; no working
				' folder is set.
				client.StartInfo.FileName = getValueL("Exe")
				client.Start()
			ElseIf type = 1 Then
				Dim startInfo As New ProcessStartInfo()
				startInfo.FileName = getValueL("Exe")
				startInfo.Arguments = "-applaunch 24960"
				Process.Start(startInfo)
			ElseIf type = 2 Then
				Dim startInfo As New ProcessStartInfo()
				startInfo.FileName = getValueL("Exe")
				startInfo.Arguments = "-eadcommand:?cmd=agent_task_add&taskId=TASK_LAUNCH_VAULT&allowDuplicates=1"
				Process.Start(startInfo)
			End If
		End If
	End Sub

	Private Sub btnOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptions.Click
		frmOptions.Show()
	End Sub

	''' <summary>
	''' Only keys with a matching control are saved, except RenderAheadLimit, which is always
	''' written as 2.
	''' </summary>
	Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
		Dim path As String = Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\BFBC2\"
		Dim settingsFile As String = path & "settings.ini"
		' The file is overwritten with only the keys below, and any other keys it held are lost.
		' The BFBC2 folder is made first if it is missing.
		Directory.CreateDirectory(path)
		Using outputFile As New StreamWriter(settingsFile)
			' The first line is a section header, which matches the reader dropping the first line
			' of the file.
			outputFile.Write("[WindowSettings]")
			outputFile.WriteLine()
			outputFile.Write("Width=" & BoxWidth.Text)
			outputFile.WriteLine()
			outputFile.Write("Height=" & boxHeight.Text)
			outputFile.WriteLine()
			outputFile.Write("Fullscreen=" & comboFS.Text)
			outputFile.WriteLine()
			outputFile.Write("RefreshRate=" & boxRefresh.Text)
			outputFile.WriteLine()
			outputFile.Write("VSync=" & comboVsync.Text)
			outputFile.WriteLine()
			outputFile.Write("[Sound]")
			outputFile.WriteLine()
			outputFile.Write("Quality=" & comboSQ.Text)
			outputFile.WriteLine()
			outputFile.Write("VoipEnable=" & comboVOIP.Text)
			outputFile.WriteLine()
			outputFile.Write("SpeakerCount=" & boxSpeakers.Text)
			outputFile.WriteLine()
			outputFile.Write("[Graphics]")
			outputFile.WriteLine()
			outputFile.Write("Effects=" & comboEffects.Text)
			outputFile.WriteLine()
			outputFile.Write("Soldiers=" & comboSoldiers.Text)
			outputFile.WriteLine()
			outputFile.Write("Vehicles=" & comboVehicles.Text)
			outputFile.WriteLine()
			outputFile.Write("Overgrowth=" & comboOvergrowth.Text)
			outputFile.WriteLine()
			outputFile.Write("Undergrowth=" & comboUndergrowth.Text)
			outputFile.WriteLine()
			outputFile.Write("StaticObjects=" & comboStatic.Text)
			outputFile.WriteLine()
			outputFile.Write("Terrain=" & comboTerrain.Text)
			outputFile.WriteLine()
			outputFile.Write("Shadows=" & comboShadows.Text)
			outputFile.WriteLine()
			outputFile.Write("Bloom=" & comboBloom.Text)
			outputFile.WriteLine()
			outputFile.Write("HSAO=" & comboHSAO.Text)
			outputFile.WriteLine()
			' The sliders give integers. The Load handler reads them back with CInt, so they must
			' stay numeric.
			outputFile.Write("MSAA=" & slideAA.Value)
			outputFile.WriteLine()
			outputFile.Write("Water=" & comboWater.Text)
			outputFile.WriteLine()
			outputFile.Write("MainQuality=" & comboMainQuality.Text)
			outputFile.WriteLine()
			outputFile.Write("Texture=" & comboTextures.Text)
			outputFile.WriteLine()
			outputFile.Write("DxVersion=" & comboDX.Text)
			outputFile.WriteLine()
			outputFile.Write("Aniso=" & slideAF.Value)
			outputFile.WriteLine()
			outputFile.Write("Detail=" & comboDetails.Text)
			outputFile.WriteLine()
			outputFile.Write("RenderAheadLimit=2")
			outputFile.WriteLine()
			outputFile.Write("Fov=" & boxFOV.Text)
			outputFile.WriteLine()
		End Using
		MessageBox.Show("Settings have been successfully saved!", "Success")
	End Sub
    ''' <summary>
    ''' Linear search through params. With 25 keys, the worst case is 25 comparisons.
    ''' </summary>
    Private Function getValue(ByVal findparam As String) As String
        Dim j As Integer
        While j <= params.GetUpperBound(0)
            If params(j) = findparam Then
                Exit While
            End If
            j += 1
        End While
        ' An absent findparam gives Nothing: an empty box, or 0 on a slider. With duplicate keys
        ' the first one wins.
        If j > params.GetUpperBound(0) Then Return Nothing
        Return values(j)
    End Function
    ''' <summary>
    ''' j starts at 0. If no key matches, the loop ends with j one past the last index.
    ''' </summary>
    Private Function getValueL(ByVal findparam As String) As String
        Dim j As Integer
        While j <= paramsL.GetUpperBound(0)
            If paramsL(j) = findparam Then
                Exit While
            End If
            j += 1
        End While
        ' Unlike getValue, a missing key throws here; the first duplicate wins.
        Return valuesL(j)
    End Function
    ''' <summary>
    ''' Runs once, so params and values are not cleared before they are filled.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
		Dim path As String = Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\BFBC2\"
		' A missing settings.ini, or a missing BFBC2 folder, reads as an empty file, and the
		' first-launch dialog still appears.
		Using fs As StreamReader = If(File.Exists(path & "settings.ini"), File.OpenText(path & "settings.ini"), StreamReader.Null)
            Dim launcherFile As String = path & "launcher.ini"

            If Not File.Exists(launcherFile) Then
                MessageBox.Show("It appears that this is the first time you've used Halvard's Bad Company 2 Launcher. Please configure the launcher.", "First Launch")
                ' ShowDialog blocks, so the settings below are read only after the options form
                ' closes.
                frmOptions.ShowDialog()
            End If

            Dim line As String
            line = fs.ReadLine()
            While Not fs.EndOfStream
                line = fs.ReadLine()
                ' Lines with no "=", blank and comment lines among them, are skipped. Text after
                ' a second "=" is dropped.
                If line.Contains("=") AndAlso line.Substring(0, 1) <> "[" Then
                    ' After three keys the upper bound is 2, and this ReDim makes room for a
                    ' fourth at index 3. For example, "Fov=70" stores "Fov" and "70" at the same
                    ' index.
                    ReDim Preserve params(params.GetUpperBound(0) + 1)
                    ReDim Preserve values(values.GetUpperBound(0) + 1)
                    params(params.GetUpperBound(0)) = line.Split(CChar("="))(0)
                    values(values.GetUpperBound(0)) = line.Split(CChar("="))(1)
                End If
            End While

            BoxWidth.Text = getValue("Width")
			boxHeight.Text = getValue("Height")
			boxRefresh.Text = getValue("RefreshRate")
			boxFOV.Text = getValue("Fov")
			comboVsync.Text = getValue("VSync")
			comboFS.Text = getValue("Fullscreen")
			comboDX.Text = getValue("DxVersion")
			comboSQ.Text = getValue("Quality")
			comboVOIP.Text = getValue("VoipEnable")
			boxSpeakers.Text = getValue("SpeakerCount")
			comboMainQuality.Text = getValue("MainQuality")
			comboEffects.Text = getValue("Effects")
			comboSoldiers.Text = getValue("Soldiers")
			comboVehicles.Text = getValue("Vehicles")
			comboOvergrowth.Text = getValue("Overgrowth")
			comboUndergrowth.Text = getValue("Undergrowth")
			comboStatic.Text = getValue("StaticObjects")
			comboTerrain.Text = getValue("Terrain")
			comboShadows.Text = getValue("Shadows")
			comboBloom.Text = getValue("Bloom")
			comboHSAO.Text = getValue("HSAO")
            comboWater.Text = getValue("Water")
            comboTextures.Text = getValue("Texture")
            comboDetails.Text = getValue("Detail")
            ' A value outside the slider's Minimum to Maximum range raises an
            ' ArgumentOutOfRangeException when it is assigned to Value.
            slideAA.Value = CInt(getValue("MSAA"))
            slideAF.Value = CInt(getValue("Aniso"))
		End Using
	End Sub
End Class
