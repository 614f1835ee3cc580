Imports System.IO

Public Class frmFov
    Dim params(-1) As String
    Dim values(-1) As String
    Private Sub frmFov_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim configDir As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) & "\BFBC2\"
        ' A missing settings.ini, or a missing BFBC2 folder, reads as an empty file.
        Using sr As StreamReader = If(File.Exists(configDir & "settings.ini"), File.OpenText(configDir & "settings.ini"), StreamReader.Null)
            Dim line As String
            ' The first line is read and dropped, so it is never parsed as a setting.
            line = sr.ReadLine()
            While sr.EndOfStream = False
                line = sr.ReadLine()
                If Not line.Contains("=") OrElse line.Substring(0, 1) = "[" Then
                    'heading, blank line or other line with no "=", ignore it
                Else
                    'read
                    ReDim Preserve params(params.GetUpperBound(0) + 1)
                    ReDim Preserve values(values.GetUpperBound(0) + 1)
                    params(params.GetUpperBound(0)) = line.Split("=")(0)
                    values(values.GetUpperBound(0)) = line.Split("=")(1)
                End If
            End While
        End Using
        boxWidth.Text = getValue("Width")
        boxHeight.Text = getValue("Height")
        boxFov.Text = getValue("Fov")
    End Sub
    Private Function getValue(ByVal findparam As String) As String
        Dim idx As Integer
        For idx = 0 To params.GetUpperBound(0)
            If params(idx) = findparam Then
                Exit For
            End If
        Next
        ' An absent findparam gives Nothing, an empty box. Matching is exact, with no trimming or
        ' case folding.
        If idx > params.GetUpperBound(0) Then Return Nothing
        Return values(idx)
    End Function
    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' The game's Fov is the vertical field of view: HFOV = 2 * atan(tan(Fov / 2) * Width / Height).
        Dim vertical As Double = CDbl(boxFov.Text) * Math.PI / 180
        Dim horizontal As Double = 2 * Math.Atan(Math.Tan(vertical / 2) * CDbl(boxWidth.Text) / CDbl(boxHeight.Text))
        boxHFov.Text = CStr(Math.Round(horizontal * 180 / Math.PI, 2))
    End Sub
End Class
