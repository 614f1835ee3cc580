' Lets the user pick one of three launcher kinds (Retail, Steam, EADM), each with its own
' executable path, and stores the choice in launcher.ini under Documents\BFBC2. The three
' checkboxes behave as a mutually exclusive group: checking one unchecks the others, and each
' handler enables only its own path box and browse button. On load, the ini lines are parsed into
' the parallel arrays params and values. getValue then looks up Type and Exe, checks the matching
' box and fills its path. Saving writes a header line, then Type=0, 1 or 2, then Exe=path.
Option Explicit On
Option Strict On
Imports System.IO

Public Class frmOptions

    ''' <summary>
    ''' Setting the other two checkboxes to False raises their CheckedChanged only when the value
    ''' actually changes; their Else branch also disables and clears their own controls. Unchecking
    ''' the current box leaves none selected, which btnSave_Click rejects.
    ''' </summary>
    Private Sub chkRetail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRetail.CheckedChanged
        If chkRetail.Checked Then
            chkEADM.Checked = False
            chkSteam.Checked = False
            boxRetail.Enabled = True
            btnBrowseRetail.Enabled = True
            boxEADM.Enabled = False
            boxSteam.Enabled = False
            boxEADM.Text = ""
            boxSteam.Text = ""
            btnBrowseEADM.Enabled = False
            btnBrowseSteam.Enabled = False
        ElseIf chkRetail.Checked = False Then
            boxRetail.Enabled = False
            btnBrowseRetail.Enabled = False
            boxRetail.Text = ""
        End If
    End Sub

    Private Sub chkSteam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSteam.CheckedChanged
        If chkSteam.Checked Then
            chkRetail.Checked = False
            chkEADM.Checked = False
            boxSteam.Enabled = True
            btnBrowseSteam.Enabled = True
            boxRetail.Enabled = False
            boxEADM.Enabled = False
            boxRetail.Text = ""
            boxEADM.Text = ""
            btnBrowseRetail.Enabled = False
            btnBrowseEADM.Enabled = False
        ElseIf chkSteam.Checked = False Then
            boxSteam.Enabled = False
            btnBrowseSteam.Enabled = False
            boxSteam.Text = ""
        End If
    End Sub

    Private Sub chkEADM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEADM.CheckedChanged
        If chkEADM.Checked Then
            chkRetail.Checked = False
            chkSteam.Checked = False
            boxEADM.Enabled = True
            btnBrowseEADM.Enabled = True
            boxRetail.Enabled = False
            boxSteam.Enabled = False
            boxRetail.Text = ""
            boxSteam.Text = ""
            btnBrowseRetail.Enabled = False
            btnBrowseSteam.Enabled = False
        ElseIf chkEADM.Checked = False Then
            boxEADM.Enabled = False
            btnBrowseEADM.Enabled = False
            boxEADM.Text = ""
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' VB's And binds tighter than Or, so this reads as (empty and checked) Or ... Or (none
        ' checked). For example, if chkSteam is checked and boxSteam is "", the second term is
        ' true and the error shows.
        If boxRetail.Text = "" And chkRetail.Checked Or boxSteam.Text = "" And chkSteam.Checked Or boxEADM.Text = "" And chkEADM.Checked Or chkRetail.Checked = False And chkSteam.Checked = False And chkEADM.Checked = False Then
            MessageBox.Show("You have to chose the executable before saving!", "Error")
        Else
            ' Launchers option are saved in folder "Documents\BFBC2\" under file "launcher.ini"
            Dim LauncherPath As String
            Dim launcherfile As String

            ' This folder and file name must match the ones built in frmOptions_Load, or saved
            ' settings will not be found.
            LauncherPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BFBC2\"
            launcherfile = LauncherPath & "launcher.ini"

            ' StreamWriter overwrites any existing launcher.ini. The BFBC2 folder is made first
            ' if it is missing.
            Directory.CreateDirectory(LauncherPath)
            Using sw As StreamWriter = New StreamWriter(launcherfile)
                ' Only one branch can run because the checkboxes are exclusive. The Type digit
                ' here must match the mapping in frmOptions_Load (0 Retail, 1 Steam, 2 EADM). The
                ' Exe line is written without a trailing newline.
                If chkRetail.Checked = True Then
                    sw.Write("[LauncherSettings]")
                    sw.WriteLine()
                    sw.Write("Type=0")
                    sw.WriteLine()
                    sw.Write("Exe=" & boxRetail.Text)
                    MessageBox.Show("Launcher options successfully saved!", "Success")

                ElseIf chkSteam.Checked = True Then
                    sw.Write("[LauncherSettings]")
                    sw.WriteLine()
                    sw.Write("Type=1")
                    sw.WriteLine()
                    sw.Write("Exe=" & boxSteam.Text)
                    MessageBox.Show("Launcher options successfully saved!", "Success")

                ElseIf chkEADM.Checked = True Then
                    sw.Write("[LauncherSettings]")
                    sw.WriteLine()
                    sw.Write("Type=2")
                    sw.WriteLine()
                    sw.Write("Exe=" & boxEADM.Text)
                    MessageBox.Show("Launcher options successfully saved!", "Success")

                End If
                sw.Close()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' A cancelled dialog leaves boxRetail unchanged.
    ''' </summary>
    Private Sub btnBrowseRetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseRetail.Click
        Dim chooser As New OpenFileDialog()
        If chooser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            boxRetail.Text = chooser.FileName

        End If

    End Sub

    Private Sub btnBrowseSteam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSteam.Click
        Dim chooser As New OpenFileDialog()
        If chooser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            boxSteam.Text = chooser.FileName
        End If
    End Sub

    ''' <summary>
    ''' Closes without saving; unsaved edits are lost.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LauncherPath As String
        Dim launcherfile As String
        Dim launchertype As String
        Dim launcherexe As String

        LauncherPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BFBC2\"
        launcherfile = LauncherPath & "launcher.ini"
        'Reading parameters from launcher.ini file

        If File.Exists(launcherfile) Then
            Dim sr As StreamReader = File.OpenText(launcherfile)
            Dim input As String
            ' The first line is read and discarded; btnSave_Click writes the [LauncherSettings]
            ' header there.
            input = sr.ReadLine
            ' EndOfStream is tested before each read, so the loop stops after the last line.
            Do While sr.EndOfStream <> True
                input = sr.ReadLine
                ' The line must contain "=", so it is non-empty and Substring(0, 1) has a
                ' character to take.
                If input.Contains("=") AndAlso input.Substring(0, 1) <> "[" Then
                    ' The arrays start empty with upper bound -1, so the first kept line lands at
                    ' index 0 and both arrays grow in step.
                    ReDim Preserve params(params.GetUpperBound(0) + 1)
                    ReDim Preserve values(values.GetUpperBound(0) + 1)
                    ' The name is the text before the first "="; the value is the text between the
                    ' first and second "=". For example, "Type=1" gives name "Type" and value "1".
                    params(params.GetUpperBound(0)) = input.Split(CChar("="))(0)
                    values(values.GetUpperBound(0)) = input.Split(CChar("="))(1)
                End If
            Loop
            sr.Close()
            launchertype = getValue("Type")
            launcherexe = getValue("Exe")

            'Populating form fields with launcher.ini parameters

            If CDbl(launchertype) = 0 Then
                chkRetail.Checked = True
                boxRetail.Text = launcherexe
            ElseIf CDbl(launchertype) = 1 Then
                chkSteam.Checked = True
                boxSteam.Text = launcherexe
            ElseIf CDbl(launchertype) = 2 Then
                chkEADM.Checked = True
                boxEADM.Text = launcherexe
            End If

        End If
    End Sub

    ''' <summary>
    ''' Parallel arrays filled by frmOptions_Load: values(i) holds the value for the name in
    ''' params(i).
    ''' </summary>
    Dim params() As String = {}
    Dim values() As String = {}

    ''' <summary>
    ''' A linear scan from index 0 that stops at the first exact, case-sensitive match. It returns
    ''' the value at the same index, so a name repeated in the file yields its first occurrence.
    ''' </summary>
    Private Function getValue(ByVal findparam As String) As String
        Dim index As Integer
        While index <= params.GetUpperBound(0)

            If params(index) = findparam Then
                Exit While
            End If
            index += 1
        End While

        Return values(index)

    End Function

    ''' <summary>
    ''' A cancelled dialog leaves boxEADM unchanged.
    ''' </summary>
    Private Sub btnBrowseEADM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseEADM.Click
        Dim chooser As New OpenFileDialog()
        If chooser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            boxEADM.Text = chooser.FileName
        End If
    End Sub
End Class
