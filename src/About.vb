Public Class About

    ''' <summary>
    ''' Every field comes from the assembly attributes, so editing assembly info changes this dialog
    ''' without touching this code.
    ''' </summary>
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.

        'About Tab

        ' Application title
        Dim ApplicationTitle As String
        ApplicationTitle = "Product Name: " & My.Application.Info.ProductName

        ' Format the version information
        ApplicationTitle += vbNewLine & String.Format("Version {0}", My.Application.Info.Version.ToString)
        ' vbNewLine and vbCrLf both insert CR LF, so every field lands on its own line.
        ApplicationTitle += vbCrLf & "Title: " & My.Application.Info.Title
        ApplicationTitle += vbCrLf & "Company Name: " & My.Application.Info.CompanyName
        ApplicationTitle += vbCrLf & "Copyright: " & My.Application.Info.Copyright
        ApplicationTitle += vbCrLf & "Trademark: " & My.Application.Info.Trademark
        ApplicationTitle += vbCrLf & "Description: " & My.Application.Info.Description

        ' Display in aboutrich text box
        Me.AboutRichtext1.Text = ApplicationTitle

        'Additonal Info
        Dim InfoText As String
        InfoText = "Assembly Name: " & My.Application.Info.AssemblyName
        InfoText += vbCrLf & "Hash:" & My.Application.Info.GetHashCode
        ' WorkingSet is reported in bytes.
        InfoText += vbCrLf & "Memmory mapped:" & My.Application.Info.WorkingSet
        InfoText += vbCrLf & "Directory Path:" & My.Application.Info.DirectoryPath
        'Display in Richtextbox2
        Me.RichTextBox2.Text = InfoText
        'Loaded Assmblies list
        listassemblies.DataSource = My.Application.Info.LoadedAssemblies

        GC.Collect()


    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' When opened with ShowDialog, setting DialogResult closes the form and returns OK to the
        ' caller, so no Close call is needed.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' The link is marked visited before launching, so the colour changes even if the launch fails.
    ''' </summary>
    Private Sub sourceforgelink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sourceforgelink.LinkClicked
        'This will change the color of  a clicked link so that it is different than the unclicked one
        Me.sourceforgelink.LinkVisited = True

        'Navigate to the website
        System.Diagnostics.Process.Start("https://project.example/home/")
    End Sub

    Private Sub buglink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles buglink.LinkClicked
        'This will change the color of  a clicked link so that it is different than the unclicked one
        Me.buglink.LinkVisited = True

        'Navigate to the web page tracker
        System.Diagnostics.Process.Start("https://project.example/tracker/")
    End Sub

    ''' <summary>
    ''' DetectUrls is on by default, so any URL in the resource text raises this event, and the
    ''' detected text goes straight to the shell.
    ''' </summary>
    Private Sub referencesusedrtb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles referencesusedrtb.LinkClicked
        'Navigate to the link provided when the link is clicked.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub

    Private Sub CCGNUGPL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCGNUGPL.Click
        'Click logo to go to License page
        System.Diagnostics.Process.Start("http://creativecommons.org/licenses/GPL/2.0/")
    End Sub
End Class
