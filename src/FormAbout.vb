''' <summary>
''' When the dialog loads, it fills itself with the website link, the main form's caption and its
''' version text. If the license file passes its check, it shows the license value spread over four
''' boxes. Clicking the link opens the website, and the exit button closes the dialog.
''' </summary>
Public Class FormAbout


    Private Sub FormAbout_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LinkLabel1.Text = Class1.t_Website
        Me.Text = Form1.Text
        TBVersion.Text = Form1.LBVersion.Text


        Dim mylic As New ClassLicense20
        If mylic.CheckLicenseFile Then
            Dim mycode As String = mylic.Lic_Value
            Dim teile() As String
            ' Each box takes one dash-separated part in order, so "AB-CD-EF-GH" puts "AB" in TBS1
            ' through "GH" in TBS4; any parts after the fourth are not shown.
            teile = mycode.Split("-"c)
            TBS1.Text = teile(0)
            TBS2.Text = teile(1)
            TBS3.Text = teile(2)
            TBS4.Text = teile(3)
        End If

    End Sub

    Private Sub ButtonX_Exit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX_Exit.Click
        Me.Close()
    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Mono (Debian) never hands a URL to the desktop's opener itself, so the opener is named.
        System.Diagnostics.Process.Start("xdg-open", Class1.t_Website)
    End Sub

 
End Class
