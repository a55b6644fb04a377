Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks the About dialog in three tests: OK ends it with an OK result, its rich text boxes and
''' pictures are filled once it is constructed, and showing it fills the about text from the
''' assembly attributes and lists the loaded assemblies. Each test finds controls by their designer
''' names, so renaming a control breaks the test that uses it.
''' </summary>
Public Class AboutTests

    Private Shared Function Find(Of T As Control)(ByVal dialog As Form, ByVal name As String) As T
        ' Passing True searches nested containers such as tab pages; indexing (0) throws if no
        ' control has that name, and CType throws if it is not a T.
        Return CType(dialog.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub OkClosesTheShownDialogWithOk()
        Using dialog As New About
            ' Close ends the dialog with Cancel if OK left it open, so a broken OK fails instead of hanging.
            AddHandler dialog.Shown, Sub()
                                         Find(Of Button)(dialog, "OK_Button").PerformClick()
                                         dialog.Close()
                                     End Sub
            Assert.Equal(DialogResult.OK, dialog.ShowDialog())
        End Using
    End Sub

    <Fact>
    Public Sub ResourcesFillTheTabsAndPictures()
        Using dialog As New About
            Assert.Contains("http://creativecommons.org/licenses/GPL/2.0/", Find(Of RichTextBox)(dialog, "RichTextBox3").Text)
            Assert.Contains("WITHOUT ANY WARRANTY", Find(Of RichTextBox)(dialog, "RichTextBox4").Text)
            Assert.Contains("GNU General Public License", Find(Of RichTextBox)(dialog, "RichTextBox5").Text)
            Assert.Matches("https?://\S+", Find(Of RichTextBox)(dialog, "referencesusedrtb").Text)
            Dim web As String = Find(Of RichTextBox)(dialog, "RichTextBox9").Text
            Assert.Contains("https://project.example/home/", web)
            Assert.Contains("https://project.example/tracker/", web)
            Assert.Equal(New Drawing.Size(88, 62), Find(Of PictureBox)(dialog, "CCGNUGPL").Image.Size)
            Assert.Equal(New Drawing.Size(86, 430), Find(Of PictureBox)(dialog, "PictureBox1").Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsTheAssemblyInformation()
        Using dialog As New About
            ' The about text is read only after Show, which raises Load; the resource test reads
            ' its boxes without showing the dialog.
            dialog.Show()
            Dim about As String = Find(Of RichTextBox)(dialog, "AboutRichtext1").Text
            Assert.Contains("Product Name: Roman Numeral Converter", about)
            Assert.Contains("Version 2.0.0.3", about)
            Assert.Contains("Title: Roman Numeral Converter", about)
            Assert.Contains("Company Name: Jordan Sample", about)
            Assert.Contains("Copyright: Copyright © Jordan Sample 2009", about)
            Assert.Contains("Trademark: Roman Numeral Converter", about)
            Assert.Contains("Description: Supports conversion of roman numerals to and from standard numbers.", about)
            Assert.Contains("Assembly Name: RomanNumeralConverter", Find(Of RichTextBox)(dialog, "RichTextBox2").Text)
            Dim loaded As ListBox = Find(Of ListBox)(dialog, "listassemblies")
            ' Cast turns the untyped item collection into a sequence that Assert.Contains can test
            ' with a predicate; the trailing comma matches the assembly's display name, which
            ' starts "Name, Version=".
            Assert.Contains(loaded.Items.Cast(Of Object), Function(item) item.ToString().StartsWith("RomanNumeralConverter,"))
        End Using
    End Sub
End Class
