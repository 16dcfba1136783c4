' Builds a picture-driven help window plus a menu of shortcuts. On load, it gathers the .jpg files
' beside the executable and sorts them by name. Each one becomes a thumbnail in ImageList1 and an
' item in LstPick. Selecting an item loads a matching .info text file into RichTextBox1, and the
' item's Tag, taken from the picture's file name, is the key that links the two. Most menu
' handlers pass a fixed web address or folder to explorer.exe and then close the form, while a few
' speak a phrase, start a mail item or end the program.
Imports System.IO

''' ************************************************************
''' * DECLARATIONS
''' ************************************************************
#Region " DECLARATIONS "


#End Region

''' ************************************************************
''' * SUBS
''' ************************************************************
#Region " SUBS "

Public Class frmSupport
    Public TempPath As String = Path.GetTempPath
    ''' <summary>
    ''' Folder that holds the executable, set in Form1_Load; the note lookup and the folder menu
    ''' item both build paths from it, so it is Nothing until the form has loaded.
    ''' </summary>
    Public ExePath As String
    ''' <summary>
    ''' Refreshed by Support_Resize with the form's latest height.
    ''' </summary>
    Public FixedHeight As Long

    ''' <summary>
    ''' Fills the image list and the list view in file-name order, then selects the first item so a
    ''' note is shown at once; with no .jpg files the list stays empty and nothing is selected.
    ''' </summary>
    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The DirectoryInfo wraps the executable's file path and is used only for its Parent, so
        ' C:\Tools\app.exe gives the folder C:\Tools.
        Dim thisExe = New DirectoryInfo(Application.ExecutablePath)
        ExePath = thisExe.Parent.FullName

        Dim photos As New List(Of FileInfo)
        For Each fi In thisExe.Parent.GetFiles("*.jpg")
            photos.Add(fi)
        Next
        ' CompareByFilename orders the list by name with culture-aware string comparison, so
        ' Bridge.jpg comes before Culvert.jpg and thumbnail indexes follow that order.
        photos.Sort(AddressOf CompareByFilename)

        Dim img As Image
        Dim photo As FileInfo
        For Each photo In photos

            ' Disposing the full-size image straight after the thumbnail is made releases it
            ' rather than keeping every full picture in memory; only the small copy sized to
            ' ImageList1.ImageSize is kept.
            Using full As Image = Image.FromFile(photo.FullName)
                img = full.GetThumbnailImage(ImageList1.ImageSize.Width, ImageList1.ImageSize.Height, Nothing, Nothing)
            End Using
            ' The upper-cased name lets the case-sensitive Replace catch any spelling of the
            ' extension, e.g. "Plan (A).jpg" gives the Tag "PLAN (A)".
            img.Tag = photo.Name.ToUpper.Replace(".JPG", "")
            ' The image key keeps the original case and drops only a lower-case ".jpg", so
            ' "Plan.JPG" is stored under "Plan.JPG".
            ImageList1.Images.Add(photo.Name.Replace(".jpg", ""), img)

            ' The shown text drops brackets and parentheses, so "PLAN (A)" displays as "PLAN A".
            ' The image index is Count - 1, the thumbnail just added. The item's Tag keeps the
            ' bracketed form so the .info lookup uses the real file name.
            LstPick.Items.Add(img.Tag.Replace(")", "").Replace("(", "").Replace("]", "").Replace("[", ""), ImageList1.Images.Count - 1).Tag = img.Tag
        Next

        ' Selecting the first item fires ItemSelectionChanged, so its note shows at startup.
        If LstPick.Items.Count > 0 Then LstPick.Items(0).Selected = True
    End Sub

    ''' <summary>
    ''' Comparison delegate for List.Sort, returning negative, zero or positive by comparing the two
    ''' file names.
    ''' </summary>
    Private Function CompareByFilename(ByVal x As FileInfo, ByVal y As FileInfo) As Integer
        Return x.Name.CompareTo(y.Name)
    End Function

    ''' <summary>
    ''' e.IsSelected is not checked, so deselecting an item also clears the box and reloads that
    ''' item's note.
    ''' </summary>
    Private Sub LstPick_ItemSelectionChanged(sender As Object, e As ListViewItemSelectionChangedEventArgs) Handles LstPick.ItemSelectionChanged
        RichTextBox1.Clear()

        ' With ExePath "C:\Tools" and Tag "PLAN (A)" this opens "C:\Tools\PLAN (A).info"; Windows
        ' file names ignore case, so the upper-cased Tag still matches. When no such file exists
        ' the box is left empty.
        Dim myFile As New IO.FileInfo(ExePath & "\" & e.Item.Tag & ".info")
        If myFile.Exists Then
            ' OpenText reads the note as UTF-8 text.
            Dim t As StreamReader = myFile.OpenText()
            RichTextBox1.Text = t.ReadToEnd
            t.Close()
        End If

    End Sub

    Private Sub Support_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        FixedHeight = Me.Height
    End Sub

    ''' <summary>
    ''' UseShellExecute must be True so the link text is handed to the shell and opens in the
    ''' default handler; on .NET Core and later it defaults to False.
    ''' </summary>
    Private Sub RichTextBox1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' Handle the LinkClicked event of the RichTextBox by starting a new process.
        Process.Start(New ProcessStartInfo(e.LinkText) With {.UseShellExecute = True})
    End Sub

    ''' <summary>
    ''' Each link item here hands its address to explorer.exe, which passes it to the default
    ''' browser, and then closes only this form.
    ''' </summary>
    Private Sub PELTELINDesignStandardsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PELTELINDesignStandardsToolStripMenuItem.Click
        Dim MyWebSite As String = "http://www.state-roads.example/design/standardplans/"
        Process.Start("explorer.exe", MyWebSite)
        Me.Close()
    End Sub

    Private Sub PlansPreparationManualToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlansPreparationManualToolStripMenuItem.Click
        Dim MyWebsite As String = "http://www.state-roads.example/Roadway/PPMManual/PPM.shtm"
        Process.Start("explorer.exe", MyWebsite)
        Me.Close()
    End Sub

    Private Sub PELTELINWorkFlowsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim Mywebsite As String = "http://www.state-roads.example/cadd/downloads/publications/civil3dworkflows/index.html"
        Process.Start("explorer.exe", Mywebsite)
        Me.Close()
    End Sub

    Private Sub ExplorPELTELIN2014C3dDirectoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExplorPELTELIN2014C3dDirectoryToolStripMenuItem.Click
        ' Lower-casing first makes the removal ignore case, e.g. "C:\Share\Apps\Staff" becomes
        ' "c:\share\"; if the text is absent, explorer opens the executable's own folder.
        Dim MyFolder As String = ExePath.ToLower.Replace("apps\staff", "")
        Process.Start("explorer.exe", MyFolder)
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' CreateObject binds late to the SAPI voice COM object, so Speak is resolved at run time
        ' rather than checked at compile time.
        Dim Speaking = CreateObject("sapi.spvoice")
        Speaking.speak("Northwind Roads Agency, - Production Support Office - CAD ")
    End Sub

    Private Sub BRIRINIXHomePageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BRIRINIXHomePageToolStripMenuItem.Click
        Dim Mywebsite As String = "http://www.state-roads.example/cadd/"
        Process.Start("explorer.exe", Mywebsite)
        Me.Close()
    End Sub

    Private Sub BRIRINIXPublicationsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BRIRINIXPublicationsToolStripMenuItem1.Click
        Dim MyWebsite As String = "http://www.state-roads.example/cadd/downloads/publications/publications.shtm"
        Process.Start("explorer.exe", MyWebsite)
        Me.Close()

    End Sub

    Private Sub CADDProductionCriteriaHandbookCPCHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CADDProductionCriteriaHandbookCPCHToolStripMenuItem.Click
        Dim MyWebsite As String = "http://www.state-roads.example/cadd/downloads/publications/CADDManual/default.shtm"
        Process.Start("explorer.exe", MyWebsite)
        Me.Close()

    End Sub


    Private Sub StateOfFloridaCountyMApsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StateOfFloridaCountyMApsToolStripMenuItem1.Click
        Dim MyWebSite As String = "http://www.state-roads.example/geospatial/countymap.shtm"
        Process.Start("explorer.exe", MyWebSite)
        Me.Close()


    End Sub

    Private Sub PELTELINCivil3DWorkFlowsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PELTELINCivil3DWorkFlowsToolStripMenuItem.Click
        Dim MyWebSite As String = "https://www.youtube.com/playlist?list=PLVo87uPoJ9Hz3cTFZot4pM8AjFjrmfi-3"
        Process.Start("explorer.exe", MyWebSite)
        Me.Close()


    End Sub

    Private Sub OfficeOfDesignPublicationsToolStripMenuItem_Click_1(sender As Object, e As EventArgs)
        Dim MyWebsite As String = "http://www.state-roads.example/design/publicationsList.shtm"
        Process.Start("explorer.exe", MyWebsite)
        Me.Close()


    End Sub


    ''' <summary>
    ''' The "#loadSection" fragment travels with the address, so the browser opens the page at that
    ''' anchor.
    ''' </summary>
    Private Sub FDOTC3DPostedWebinarsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FDOTC3DPostedWebinarsToolStripMenuItem.Click
        Dim myWebsite As String = "http://www.state-roads.example/cadd/downloads/webinars/Posted.shtm#loadSection"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()


    End Sub

    Private Sub PELTELINAutodeskResourcesToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Dim myWebsite As String = "http://www.state-roads.example/cadd/main/fdotautodeskresources.shtm"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()


    End Sub

    Private Sub AASHTOWebsiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AASHTOWebsiteToolStripMenuItem.Click
        Dim myWebsite As String = "http://www.transportation.org"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Same pattern with an outside site: explorer.exe opens the address and the form closes.
    ''' </summary>
    Private Sub MUTCDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MUTCDToolStripMenuItem.Click
        Dim myWebsite As String = "http://mutcd.fhwa.dot.gov/"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()
    End Sub

    Private Sub SHSMHomePageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SHSMHomePageToolStripMenuItem.Click
        Dim myWebsite As String = "http://mutcd.fhwa.dot.gov/ser-shs_millennium.htm"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()


    End Sub

    Private Sub PELTELINBasisOfEstimatesManualToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PELTELINBasisOfEstimatesManualToolStripMenuItem.Click
        Dim myWebsite As String = "http://www.state-roads.example/programmanagement/Estimates/BasisofEstimates/BOEManual/BOEOnline.shtm"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()

    End Sub

    Private Sub OfficeOfDesignHomePageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OfficeOfDesignHomePageToolStripMenuItem.Click
        Dim myWebsite As String = "http://www.state-roads.example/design/"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()

    End Sub

    Private Sub OfficeOfDesignsPublicationsListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OfficeOfDesignsPublicationsListToolStripMenuItem.Click
        Dim myWebsite As String = "http://www.state-roads.example/design/PublicationsList.shtm"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()


    End Sub

    Private Sub PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem.Click
        Dim myWebsite As String = "http://www.state-roads.example/traffic/"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()

    End Sub

    Private Sub EventsAndPresentationsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EventsAndPresentationsToolStripMenuItem.Click
        Dim myWebsite As String = "http://www.state-roads.example/cadd/main/Events.shtm"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()
    End Sub


    ''' <summary>
    ''' The End statement stops the whole program at once, not only this form, so FormClosing and
    ''' FormClosed handlers do not run.
    ''' </summary>
    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        End

    End Sub

    ''' <summary>
    ''' Opens the accessibility guidelines page in the browser and closes the form.
    ''' </summary>
    Private Sub ADAAccessibilityGuidelinesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ADAAccessibilityGuidelinesToolStripMenuItem.Click
        Dim myWebsite As String = "https://www.access-board.gov/guidelines-and-standards/buildings-and-sites/about-the-ada-standards/background/adaag"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()
    End Sub

    Private Sub ADAPublicROWAccessibilityGuidelinesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ADAPublicROWAccessibilityGuidelinesToolStripMenuItem.Click
        Dim myWebsite As String = "https://www.access-board.gov/guidelines-and-standards/streets-sidewalks/public-rights-of-way/proposed-rights-of-way-guidelines"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()
    End Sub

    Private Sub CADDGoToMeetingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CADDGoToMeetingToolStripMenuItem.Click
        Dim myWebsite As String = "http://www.state-roads.example/cadd/main/gotomeeting.shtm"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()
    End Sub

    Private Sub EmailCADDSupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmailCADDSupportToolStripMenuItem.Click
        ' Late-bound Outlook automation: CreateItem(0) asks for a new mail item, and its members
        ' are resolved at run time.
        Dim outlookApp = CreateObject("Outlook.Application")

        If outlookApp IsNot Nothing Then

            Dim oMail = outlookApp.CreateItem(0)
            oMail.To = "cadd.support@state-roads.example"
            oMail.subject = "PELTELIN Connect 😊 CADD Support Request"

            ' Display(True) shows the message modally, so this handler waits until the mail window
            ' closes; unlike the link items, the form stays open afterwards.
            oMail.Display(True)
        End If


    End Sub

    Private Sub RequestCADDSupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RequestCADDSupportToolStripMenuItem.Click
        ' The request portal opens in the browser through explorer.exe, and then the form closes.
        Dim MyWebsite As String = "https://servicedesk.state-roads.example/CherwellPortal/PELTELINServiceDesk?"
        Process.Start("explorer.exe", MyWebsite)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the https form of the CAD home page and closes the form like the other link items.
    ''' </summary>
    Private Sub CADDWebSiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CADDWebSiteToolStripMenuItem.Click
        Dim myWebsite As String = "https://www.state-roads.example/cadd/"
        Process.Start("explorer.exe", myWebsite)
        Me.Close()


    End Sub
End Class
#End Region
