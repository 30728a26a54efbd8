' Lets the user adjust a wind correction factor kept in wxsmini.txt. On load it reads fifteen
' lines, holding the other fourteen values only so they can be written back unchanged. The
' scrollbar sets the factor in steps of 0.05 and shows 100 divided by the factor as a percentage.
' The button rewrites the file in the same line order and closes the form.
Imports System.IO
Public Class windcor
    Public wd, wcor As Single, t1, t2, t3 As String
    Public n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11 As Single

    Private Sub windcor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fl = File.Open("wxsmini.txt", FileMode.Open)
        Dim sr As New StreamReader(fl)
        Try
            n1 = sr.ReadLine
            t1 = sr.ReadLine
            t2 = sr.ReadLine
            t3 = sr.ReadLine
            n2 = sr.ReadLine
            n3 = sr.ReadLine
            n4 = sr.ReadLine
            n5 = sr.ReadLine
            n6 = sr.ReadLine
            n7 = sr.ReadLine
            n8 = sr.ReadLine
            n9 = sr.ReadLine
            n10 = sr.ReadLine
            n11 = sr.ReadLine
            wcor = sr.ReadLine
            ' A stored value above 5 is divided by ten, at most twice, so 120 becomes 12 and then
            ' 1.2.
            If wcor > 5 Then wcor /= 10
            If wcor > 5 Then wcor /= 10
        Finally
            sr.Close()
        End Try

        ' The scrollbar holds twenty times the factor, so a factor of 1.2 gives a value of 24.
        wcsrl.Value = 20 * wcor
        wd = 100 / wcor
        wmlbl.Text = wcor.ToString("0.00")
        wdlbl.Text = wd.ToString("0") & "%"
    End Sub

    Private Sub wcsrl_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles wcsrl.Scroll
        wcor = wcsrl.Value / 20
        ' For example, a factor of 1.25 shows as 80%.
        wd = 100 / wcor
        wmlbl.Text = wcor.ToString("0.00")
        wdlbl.Text = wd.ToString("0") & "%"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' FileMode.Create truncates the existing file, so the write order must match the read
        ' order in windcor_Load.
        Dim fl = File.Open("wxsmini.txt", FileMode.Create)
        Dim sw As New StreamWriter(fl)
        sw.WriteLine(n1)
        sw.WriteLine(t1)
        sw.WriteLine(t2)
        sw.WriteLine(t3)
        sw.WriteLine(n2)
        sw.WriteLine(n3)
        sw.WriteLine(n4)
        sw.WriteLine(n5)
        sw.WriteLine(n6)
        sw.WriteLine(n7)
        sw.WriteLine(n8)
        sw.WriteLine(n9)
        sw.WriteLine(n10)
        sw.WriteLine(n11)
        sw.WriteLine(wcor)
        sw.Close()
        Me.Close()
    End Sub
End Class
