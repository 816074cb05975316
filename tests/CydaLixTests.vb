Imports System.Windows.Forms
Imports HashGenerator_Tool
Imports Xunit

''' <summary>
''' Drives CydaLix through its controls and checks the hash text and the startup form's artwork.
''' </summary>
Public Class CydaLixTests

    <Fact>
    Public Sub GenerierenWritesTheMySql5HashOfThePassword()
        Using window As New CydaLix()
            ' Shown first: PerformClick raises Click only on a selectable, hence visible, button.
            window.Show()
            window.TextBox1.Text = "secret"
            window.generieren.PerformClick()
            ' SHA-1 over the SHA-1 digest of "secret", computed outside the project; its byte 0B
            ' checks the padding to two digits.
            Assert.Equal("*14E65567ABDB5135D0CFD9A70B3032C179A49EE7", window.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartCreatesTheMainWindowWithItsArt()
        Using window As CydaLix = Assert.IsType(Of CydaLix)(New Start().CreateMainForm()),
              plain As New Form()
            ' A plain Form reports the shared default icon, so NotSame proves CydaLix sets its
            ' own.
            Assert.NotSame(plain.Icon, window.Icon)
            Assert.NotNull(window.BackgroundImage)
            Assert.NotNull(window.generieren.BackgroundImage)
        End Using
    End Sub

    ''' <summary>
    ''' Subclassed only to reach the protected OnCreateMainForm and MainForm.
    ''' </summary>
    Private Class Start
        Inherits HashGenerator_Tool.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class
End Class
