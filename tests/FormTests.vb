''' <summary>
''' Runs frmSupport as the program does. Under dotnet test the executable is the test host, so the
''' gallery's photos and notes are written beside it, and removed again after each test.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' The gallery's photos and notes are written into this folder, and the explore test expects
    ''' its lower-cased form.
    ''' </summary>
    Private ReadOnly ExeFolder As String = Path.GetDirectoryName(Application.ExecutablePath)
    ''' <summary>
    ''' PATH is captured once at construction, so Record can put its folder in front of the original
    ''' value each time and Dispose can restore it.
    ''' </summary>
    Private ReadOnly SavedPath As String = Environment.GetEnvironmentVariable("PATH")
    ''' <summary>
    ''' Every path made by Beside is collected here so that Dispose can delete it.
    ''' </summary>
    Private ReadOnly Added As New List(Of String)
    Private ReadOnly Form As frmSupport

    Public Sub New()
        ' Three 8×8 JPEG photos are made.
        For Each photo In {"Plot (2)", "Bridge", "Culvert"}
            Using picture As New Drawing.Bitmap(8, 8)
                picture.Save(Beside(photo & ".jpg"), Drawing.Imaging.ImageFormat.Jpeg)
            End Using
        Next
        ' Only two of the three photos get a note, so CULVERT shows an empty note in the gallery
        ' test.
        File.WriteAllText(Beside("PLOT (2).info"), "Plot note")
        File.WriteAllText(Beside("BRIDGE.info"), "Bridge note")
        ' The form is created only after the photos and notes exist.
        Form = New frmSupport
    End Sub

    Private Function Beside(name As String) As String
        ' Add then Last returns the path just recorded.
        Added.Add(Path.Combine(ExeFolder, name))
        Return Added.Last
    End Function

    Private Function Item(name As String) As ToolStripItem
        ' Searches one drop-down level under every top-level menu; Single throws if the name is
        ' missing or occurs twice.
        Return Form.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripItem)).Single(Function(i) i.Name = name)
    End Function

    ''' <summary>Puts a script first on PATH in place of program; what it is handed goes to the file returned.</summary>
    Private Function Record(program As String) As String
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath, "ZennoRio.Tests")).FullName
        Dim script = Path.Combine(folder, program)
        ' Clears a recording left by an earlier run, so Read cannot mistake it for this one.
        File.Delete(script & ".txt")
        ' The script writes its arguments joined by spaces to a .part file and then renames it, so
        ' the .txt appears only once it is complete.
        File.WriteAllText(script, $"#!/bin/sh{vbLf}echo ""$*"" > '{script}.part' && mv '{script}.part' '{script}.txt'{vbLf}")
        Process.Start("chmod", $"+x '{script}'").WaitForExit()
        ' The ':' separator puts this folder ahead of the saved PATH, so the script is found
        ' before any real program of that name.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & SavedPath)
        Return script & ".txt"
    End Function

    Private Function Read(handed As String) As String
        Dim waited = Stopwatch.StartNew
        ' Polls every 50 ms for up to 10 s; if the file never appears, ReadAllText throws and the
        ' test fails.
        While Not File.Exists(handed) AndAlso waited.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(50)
        End While
        ' Trim drops the newline that echo appends.
        Return File.ReadAllText(handed).Trim
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("PATH", SavedPath)
        Form.Dispose()
        ' The scripts and their .txt recordings are not in Added and stay in the temp folder.
        Added.ForEach(AddressOf File.Delete)
    End Sub

    <Fact>
    Public Sub StartShowsTheThreeMenusWithTheirItems()
        Dim menus = Form.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).Where(Function(m) m.HasDropDownItems)
        Assert.Equal({"Handy Links", "ECSO CADD Resources", "BRIRINIX GoToMeeting"}, menus.Select(Function(m) m.Text))
        ' Only menu items with non-empty text are counted.
        Assert.Equal({12, 7, 4}, menus.Select(Function(m) m.DropDownItems.OfType(Of ToolStripMenuItem).Count(Function(i) i.Text <> "")))
        Assert.Equal("ADA Accessibility Guidelines", Item("ADAAccessibilityGuidelinesToolStripMenuItem").Text)
    End Sub

    <Fact>
    Public Sub GalleryListsPhotosByNameAndShowsTheChosenNote()
        Form.Show()
        Dim list = CType(Form.Controls("LstPick"), ListView)
        Dim note = Form.Controls("RichTextBox1")
        ' Expected order is alphabetical, and the first photo's note is shown without any
        ' selection.
        Assert.Equal({"BRIDGE", "CULVERT", "PLOT 2"}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        Assert.Equal("Bridge note", note.Text)
        ' Index 2 is PLOT 2, which shows Plot note; index 1 is CULVERT, which has no note.
        list.Items(2).Selected = True
        Assert.Equal("Plot note", note.Text)
        list.Items(1).Selected = True
        Assert.Equal("", note.Text)
    End Sub

    <Fact>
    Public Sub LinkItemHandsItsUrlToExplorerAndCloses()
        Dim handed = Record("explorer.exe")
        Form.Show()
        Item("MUTCDToolStripMenuItem").PerformClick()
        Assert.Equal("http://mutcd.fhwa.dot.gov/", Read(handed))
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExploreItemHandsTheExecutablesFolder()
        Dim handed = Record("explorer.exe")
        Form.Show()
        Item("ExplorPELTELIN2014C3dDirectoryToolStripMenuItem").PerformClick()
        Assert.Equal(ExeFolder.ToLower, Read(handed))
    End Sub

    <Fact>
    Public Sub EmailItemDraftsToSupportAndStaysOpen()
        Dim printed As New StringWriter, console0 = Console.Out
        Form.Show()
        ' Output is redirected only after Show, so just the click's printing is captured; Finally
        ' restores the console even if the click throws.
        Console.SetOut(printed)
        Try
            Item("EmailCADDSupportToolStripMenuItem").PerformClick()
        Finally
            Console.SetOut(console0)
        End Try
        Assert.Contains("To: cadd.support@state-roads.example", printed.ToString)
        Assert.Contains("Subject: PELTELIN Connect 😊 CADD Support Request", printed.ToString)
        Assert.False(Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ClickingThePictureSpeaksTheAgencyLine()
        Dim handed = Record("espeak-ng")
        Form.Show()
        ' OnClick is protected, so reflection calls it on PictureBox1 to raise Click.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form.Controls("PictureBox1"), {EventArgs.Empty})
        ' Reads at once, without Read's polling, so this relies on the text being written before
        ' OnClick returns.
        Assert.Equal("Northwind Roads Agency, - Production Support Office - CAD", File.ReadAllText(handed).Trim)
    End Sub
End Class
