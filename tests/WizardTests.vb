''' <summary>
''' Drives the wizard's pages through the default instances (My.Forms) that the pages themselves
''' open, as the running installer does. Every test closes the pages it opened.
''' </summary>
Public Class WizardTests
    Implements IDisposable

    ''' <summary>
    ''' Each property of My.Forms returns the project's default instance of that form, the same
    ''' object the pages' own code opens. A default form that was closed is disposed, so the next
    ''' access through Pages builds a fresh one.
    ''' </summary>
    Private ReadOnly Pages As RB_Chat_Installer.My.MyProject.MyForms = RB_Chat_Installer.My.MyProject.Forms

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because closing a form removes it from OpenForms
        ' while the loop is enumerating it.
        For Each page As Form In Application.OpenForms.Cast(Of Form)().ToList()
            page.Close()
        Next
    End Sub

    ' Labels have no PerformClick; this raises their Click event as a mouse click would.
    Private Shared Sub ClickOn(label As Label)
        ' OnClick is protected on Control, so it is reached by reflection with NonPublic and
        ' Instance; it runs every handler attached to the label's Click event.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub WelcomePageNextOpensPythonSetup()
        Pages.Form1.Show()
        Pages.Form1.nextBtn.PerformClick()
        ' Passes only if Form1's handler opened the same default Form2 that Pages returns.
        Assert.True(Pages.Form2.Visible)
    End Sub

    <Fact>
    Public Sub PythonSetupNextNeedsBothAnswersAndRecordsPath()
        Dim page = Pages.Form2
        page.Show()
        ' Next is enabled only while both boxes are checked: clearing either one disables it
        ' again.
        Assert.False(page.nextBtn.Enabled)
        page.isPythonInstalled.Checked = True
        Assert.False(page.nextBtn.Enabled)
        page.isPythonPATH.Checked = True
        Assert.True(page.nextBtn.Enabled)
        page.isPythonPATH.Checked = False
        Assert.False(page.nextBtn.Enabled)
        page.isPythonPATH.Checked = True
        page.isPythonInstalled.Checked = False
        Assert.False(page.nextBtn.Enabled)
        page.isPythonInstalled.Checked = True

        ' Starting from False means a True afterwards can only come from the Next click.
        RB_Chat_Installer.addToPATH = False
        page.nextBtn.PerformClick()
        Assert.True(RB_Chat_Installer.addToPATH)
        Assert.True(Pages.Form3.Visible)
    End Sub

    <Fact>
    Public Sub InstructionLabelsOpenHelpWindowWithItsPicture()
        Pages.Form2.Show()
        ClickOn(Pages.Form2.Label8)
        Assert.True(Pages.PATH_Instructions.Visible)
        Assert.NotNull(Pages.PATH_Instructions.PictureBox1.Image)
        ' Closing the window first means the next check proves that Label7 opens it by itself.
        Pages.PATH_Instructions.Close()

        ClickOn(Pages.Form2.Label7)
        Assert.True(Pages.PATH_Instructions.Visible)
    End Sub

    <Fact>
    Public Sub InstallFolderNextNeedsTextAndStoresIt()
        Dim page = Pages.Form3
        page.Show()
        page.installPath.Text = "C:\Games"
        ' Any non-empty path enables Next, and an empty one disables it.
        Assert.True(page.nextBtn.Enabled)
        page.installPath.Text = ""
        Assert.False(page.nextBtn.Enabled)

        page.installPath.Text = "C:\Games"
        page.nextBtn.PerformClick()
        Assert.Equal("C:\Games", RB_Chat_Installer.installLocation)
        Assert.True(Pages.Form4.Visible)
    End Sub

    <Fact>
    Public Sub InstallNeedsTheTermsAgreed()
        Dim page = Pages.Form4
        page.Show()
        Assert.False(page.installBtn.Enabled)
        page.termsAgree.Checked = True
        Assert.True(page.installBtn.Enabled)
        page.termsAgree.Checked = False
        Assert.False(page.installBtn.Enabled)
    End Sub

    <Fact>
    Public Sub InstallCopiesFilesStartsScriptAndLeadsToFinish()
        ' A random temporary folder keeps each run away from real folders and from earlier runs.
        RB_Chat_Installer.installLocation = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' A script left by an earlier install is replaced, not an error.
        Dim script = Path.Combine(RB_Chat_Installer.installLocation, "RB_Chat", "scripts", "pygameInstall.bat")
        Directory.CreateDirectory(Path.GetDirectoryName(script))
        File.WriteAllText(script, "")
        Dim page = Pages.Form4
        page.Show()
        page.termsAgree.Checked = True
        page.installBtn.PerformClick()

        ' The source script is read from Files\scripts relative to the working directory.
        Assert.Equal(File.ReadAllText(Path.Combine("Files", "scripts", "pygameInstall.bat")), File.ReadAllText(script))
        ' These checks run straight after the click, so the install must have finished before
        ' PerformClick returns.
        Assert.Equal(100, page.progressBar.Value)
        Assert.False(page.installBtn.Enabled)
        Assert.True(page.nextBtn.Enabled)
        page.nextBtn.PerformClick()
        Assert.True(Pages.Form6.Visible)
        ' Reached only when every assertion passes; a failed run leaves the temporary folder in
        ' place.
        Directory.Delete(RB_Chat_Installer.installLocation, True)
    End Sub
End Class
