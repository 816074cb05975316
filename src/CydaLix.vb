' Turns the text in TextBox1 into a hash shown in TextBox2 when the generate button is clicked.
' The input's UTF-8 bytes are hashed with SHA-1 twice, and the 20-byte digest is returned as an
' asterisk followed by 40 uppercase hex digits.
Imports System.Text
Imports System.Security.Cryptography
Public Class CydaLix

    Private Sub generieren_Click(sender As System.Object, e As System.EventArgs) Handles generieren.Click
        TextBox2.Text = GenerateMySQL5Hash(TextBox1.Text)
    End Sub
    Public Function GenerateMySQL5Hash(ByVal strKey As String) As String
        Dim buf() As Byte = Encoding.UTF8.GetBytes(strKey)
        Dim sha1 As New SHA1Managed()
        Dim mysqlHash() As Byte = sha1.ComputeHash(sha1.ComputeHash(buf))
        Dim stBuild As New StringBuilder(mysqlHash.ToString().Length)
        For Each [byte] As Byte In mysqlHash
            ' Pads each byte to two hex digits, because ToString("X") gives only one digit below
            ' 16. For example, 10 becomes "0A", and 171 turns "0AB" into "AB".
            stBuild.Append(Strings.Right("0" & [byte].ToString("X"), 2))
        Next
        Return "*" + stBuild.ToString()
    End Function

    Private Sub CydaLix_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.elitepvpers.com/forum/metin2-pserver-guides-strategies/1669513-release-tool-hashup-generator.html")
    End Sub
End Class
