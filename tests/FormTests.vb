''' <summary>
''' Runs frmSupport as the program does. Under dotnet test the executable is the test host, so the
''' gallery's photos and notes are written beside it, and removed again after each test.
''' </summary>
Public Class FormTests
    Implements IDisposable

    Private ReadOnly ExeFolder As String = Path.GetDirectoryName(Application.ExecutablePath)
    Private ReadOnly Added As New List(Of String)
    Private ReadOnly Form As frmSupport

    Public Sub New()
        For Each photo In {"Plot (2)", "Bridge", "Culvert"}
            Using picture As New Drawing.Bitmap(8, 8)
                picture.Save(Beside(photo & ".jpg"), Drawing.Imaging.ImageFormat.Jpeg)
            End Using
        Next
        File.WriteAllText(Beside("PLOT (2).info"), "Plot note")
        File.WriteAllText(Beside("BRIDGE.info"), "Bridge note")
        Form = New frmSupport
    End Sub

    Private Function Beside(name As String) As String
        Added.Add(Path.Combine(ExeFolder, name))
        Return Added.Last
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Added.ForEach(AddressOf File.Delete)
    End Sub

    <Fact>
    Public Sub StartShowsTheThreeMenusWithTheirItems()
        Dim menus = Form.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).Where(Function(m) m.HasDropDownItems)
        Assert.Equal({"Handy Links", "ECSO CADD Resources", "BRIRINIX GoToMeeting"}, menus.Select(Function(m) m.Text))
        Assert.Equal({12, 7, 4}, menus.Select(Function(m) m.DropDownItems.OfType(Of ToolStripMenuItem).Count(Function(i) i.Text <> "")))
        Assert.Equal("ADA Accessibility Guidelines", menus.First.DropDownItems("ADAAccessibilityGuidelinesToolStripMenuItem").Text)
    End Sub

    <Fact>
    Public Sub GalleryListsPhotosByNameAndShowsTheChosenNote()
        Form.Show()
        Dim list = CType(Form.Controls("LstPick"), ListView)
        Dim note = Form.Controls("RichTextBox1")
        Assert.Equal({"BRIDGE", "CULVERT", "PLOT 2"}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        Assert.Equal("Bridge note", note.Text)
        list.Items(2).Selected = True
        Assert.Equal("Plot note", note.Text)
        list.Items(1).Selected = True
        Assert.Equal("", note.Text)
    End Sub
End Class
