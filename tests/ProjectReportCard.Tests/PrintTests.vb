Imports System.Diagnostics
Imports System.Globalization
Imports System.Text.RegularExpressions

Public Class PrintTests

    ''' <summary>
    ''' Prints to the default printer, the PDF printer, which writes the file to ~/PDF.
    ''' </summary>
    <Fact>
    Public Sub PrintsTheFormOnOneLandscapePage()
        ' The PDF printer's output folder under the user's profile; the files already there are
        ' recorded so that only a PDF produced by this print is examined.
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' If the folder does not exist yet, nothing counts as earlier and any PDF that later
        ' appears is treated as new.
        Dim earlier As String() = If(Directory.Exists(folder), Directory.GetFiles(folder), {})
        Using card As New Card(New Plan().Task().Task("Predecessors=1"))
            ' The form paints itself, as it has done before a user can press Print.
            For paint As Integer = 1 To 10
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Next
            CType(card.Label("btnPrintForm"), Button).PerformClick()

            Dim info As String = ""
            ' Polls up to 120 times at 500 ms, about a minute. Until pdfinfo reports a "Pages:"
            ' line, which it may not do while the file is still being written, the loop keeps
            ' waiting.
            For wait As Integer = 1 To 120
                Dim pdf As String = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Except(earlier).FirstOrDefault(), Nothing)
                If pdf IsNot Nothing Then info = Run("pdfinfo", pdf)
                If info.Contains("Pages:") Then
                    Assert.Matches("Pages:\s+1\n", info)
                    Dim size As Match = Regex.Match(info, "Page size:\s+([\d.]+) x ([\d.]+)")
                    ' Landscape means the first size, the width, is larger than the height, as in
                    ' 842 x 595.
                    Assert.True(Double.Parse(size.Groups(1).Value, CultureInfo.InvariantCulture) > Double.Parse(size.Groups(2).Value, CultureInfo.InvariantCulture), info)
                    Dim page As String = Path.GetTempFileName()
                    ' With -singlefile, pdftoppm appends ".png" to the output root, which is why
                    ' the bitmap opens page & ".png".
                    Run("pdftoppm", "-singlefile -r 30 -png """ & pdf & """ """ & page & """")
                    Using picture As New Bitmap(page & ".png")
                        Dim colours As New HashSet(Of Integer)
                        ' Every third pixel is sampled; a blank page yields only a few distinct
                        ' colours, so more than 16 means something was drawn.
                        For x As Integer = 0 To picture.Width - 1 Step 3
                            For y As Integer = 0 To picture.Height - 1 Step 3
                                colours.Add(picture.GetPixel(x, y).ToArgb())
                            Next
                        Next
                        Assert.True(colours.Count > 16, "The page is blank.")
                    End Using
                    ' Returning here passes the test; leaving the loop means no readable PDF
                    ' appeared in time.
                    Return
                End If
                Threading.Thread.Sleep(500)
            Next
            Assert.Fail("No PDF was printed to " & folder)
        End Using
    End Sub

    ''' <summary>
    ''' Standard output is read to the end before WaitForExit, so a full output pipe cannot stall
    ''' the child process; only standard output is captured and returned.
    ''' </summary>
    Private Shared Function Run(ByVal program As String, ByVal arguments As String) As String
        Dim start As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using process As Process = Diagnostics.Process.Start(start)
            Dim output As String = process.StandardOutput.ReadToEnd()
            process.WaitForExit()
            Return output
        End Using
    End Function

End Class
