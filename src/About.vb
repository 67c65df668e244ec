Imports System.Windows.Forms.WebBrowser

''' <summary>
''' Starts a web video in a WebBrowser that the form creates but never shows, then blanks that
''' browser when the form closes so playback ends.
''' </summary>
Public Class About
    Dim VideoBrowser As New WebBrowser


    Private Sub About_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Replacing the video page with an empty one is what stops playback.
        VideoBrowser.Navigate("about:blank")
    End Sub

    Private Sub UberSecret()
        Dim CheatString As String
        CheatString = "Don't cheat, silly people."
    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VideoBrowser.Navigate("http://www.youtube.com/watch?v=DMErNpZW5bA&autoplay=1")
    End Sub
End Class
