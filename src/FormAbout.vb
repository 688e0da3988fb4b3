''' <summary>
''' An about box that fills its labels on load with the running assembly's title and a
''' major.minor.build version. Each link label's click handler passes a fixed or built address to
''' OpenAddress. The update link reuses both the home link's text and the version label's text, so
''' it relies on Load having run first. Closing the form gives focus back to the default FormMain
''' instance.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormMain.Focus()
    End Sub

    Private Sub LinkZalnenexHome_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkZalnenexHome.LinkClicked

        ' The link's shown text is also its target, so editing the label changes where it leads.
        OpenAddress(LinkZalnenexHome.Text)

    End Sub

    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Set the version and application name from the loaded application.
        LabelApplication2.Text = My.Application.Info.Title
        LabelVersion2.Text = My.Application.Info.Version.Major & "." & _
                             My.Application.Info.Version.Minor & "." & _
                             My.Application.Info.Version.Build

    End Sub

    ''' <summary>
    ''' The query is appended directly to the home link's text, so that text must end with a
    ''' separator for the address to form.
    ''' </summary>
    Private Sub LinkUpdateCheck_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUpdateCheck.LinkClicked

        'Check the server for any updates.
        OpenAddress(LinkZalnenexHome.Text & "software.php?mode=update&app=" & My.Application.Info.AssemblyName & "&ver=" & LabelVersion2.Text)

    End Sub

    ''' <summary>
    ''' This handler and those below it open fixed addresses that depend on no label text.
    ''' </summary>
    Private Sub LinkBrinolorProfile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkBrinolorProfile.LinkClicked

        OpenAddress("http://forum.example/member.php?u=1000")

    End Sub

    Private Sub LinkBrinolorThread_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkBrinolorThread.LinkClicked

        OpenAddress("http://forums.steampowered.com/forums/showthread.php?t=98416")

    End Sub

    Private Sub LinkBraleniaHomepage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkBraleniaHomepage.LinkClicked

        OpenAddress("http://iconartist.example")

    End Sub

    Private Sub LinkBraleniaEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkBraleniaEmail.LinkClicked

        OpenAddress("mailto:iconartist@mail.example")

    End Sub

End Class
