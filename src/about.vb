''' <summary>
''' Opens fixed web pages from an about window, passing each address to Process.Start so the
''' system's default handler opens it. Each group's label, picture and button share one handler
''' through its Handles clause, so clicking any of the three opens the same page. The handlers share
''' no state and need no call order.
''' </summary>
Public Class about

    Private Sub about_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub


    ''' <summary>
    ''' To make another control open this page, add it to this Handles clause rather than writing a
    ''' new handler.
    ''' </summary>
    Private Sub fb_lab_Click(sender As Object, e As EventArgs) Handles fb_lab.Click, fb_pic.Click, fb_butt.Click
        Process.Start("https://www.facebook.com/examplevendor")
    End Sub

    Private Sub youtube_lab_Click(sender As Object, e As EventArgs) Handles youtube_lab.Click, youtube_pic.Click, youtube_butt.Click
        Process.Start("https://www.youtube.com/user/examplevendor")
    End Sub

    Private Sub dev_twitter_lab_Click(sender As Object, e As EventArgs) Handles dev_twitter_lab.Click, dev_twitter_pic.Click, dev_twitter_butt.Click
        Process.Start("https://twitter.com/exampledeveloper")
    End Sub

    Private Sub blogger_lab_Click(sender As Object, e As EventArgs) Handles blogger_lab.Click, blogger_pic.Click, blogger_butt.Click
        Process.Start("http://vendor.example/p/downloads.html")
    End Sub

    Private Sub dev_fb_lab_Click(sender As Object, e As EventArgs) Handles dev_fb_lab.Click, dev_fb_pic.Click, dev_fb_butt.Click
        Process.Start("https://www.facebook.com/exampledeveloper")
    End Sub

    Private Sub melrolin_logo_Click(sender As Object, e As EventArgs) Handles melrolin_logo.Click
        Process.Start("https://vendor.example")
    End Sub

    ''' <summary>
    ''' The handler never reads e.Link, so every link region in this label opens the same page.
    ''' </summary>
    Private Sub bloglink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles bloglink.LinkClicked
        Process.Start("https://hiddenfixer.example")
    End Sub
End Class
