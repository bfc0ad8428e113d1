' Stand-in for the vendor framework's printing: TELTANORFormPrinter (prints a form as it is on
' screen) and TELTANORInstaPrint (a window of text lines that can be printed). There is no
' printer: each printed page is written as a file into the data folder (print-<name>-<time>.png
' for a form, .txt for text lines).
Namespace TELTANORSystem.TELTANORNetBase

    Public NotInheritable Class TELTANORFormPrinter
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The page: a header line (the form's caption), the form's window content as it is on the
        ''' screen, and a footer line (user and time). Every caller passes True for both flags:
        ''' print one copy, laid out as on the screen.
        ''' </summary>
        Public Shared Sub PrintForm(ByVal form As Form, ByVal printCopy As Boolean, ByVal asOnScreen As Boolean)
            Const band As Integer = 24
            ' Only the part of the form that is on the screen can be copied.
            Dim area As Rectangle = Rectangle.Intersect(form.RectangleToScreen(form.ClientRectangle), Screen.PrimaryScreen.Bounds)
            Using shot As New Bitmap(Math.Max(area.Width, 1), Math.Max(area.Height, 1))
                ' Mono's DrawToBitmap leaves out the child controls, so the page is taken from the
                ' screen, once a menu that was just clicked has closed and the form is repainted.
                Application.DoEvents()
                form.Refresh()
                Using g As Graphics = Graphics.FromImage(shot)
                    g.CopyFromScreen(area.Location, Point.Empty, area.Size)
                End Using
                Using page As New Bitmap(shot.Width, shot.Height + 2 * band)
                    Using g As Graphics = Graphics.FromImage(page)
                        g.Clear(Color.White)
                        g.DrawImage(shot, 0, band, shot.Width, shot.Height)
                        Using f As New Font("Arial", 9)
                            g.DrawString(form.Text, f, Brushes.Black, 4, 4)
                            g.DrawString(TELTANORClass.UserName & "   " & Now.ToString("MM/dd/yyyy HH:mm:ss"), f, Brushes.Black, 4, band + shot.Height + 4)
                        End Using
                    End Using
                    page.Save(PageFile(form.Name, ".png"), Imaging.ImageFormat.Png)
                End Using
            End Using
        End Sub

        ''' <summary>A new file name in the data folder for one printed page.</summary>
        Friend Shared Function PageFile(ByVal name As String, ByVal extension As String) As String
            Directory.CreateDirectory(AppServer.DataFolder)
            Dim stem As String = Path.Combine(AppServer.DataFolder, "print-" & name & "-" & Now.ToString("yyyyMMdd-HHmmss-fff"))
            Dim file As String = stem & extension
            Dim n As Integer = 1
            While IO.File.Exists(file)
                n += 1
                file = stem & "-" & n & extension
            End While
            Return file
        End Function
    End Class

    ''' <summary>Collects text lines and shows them in a window whose Print writes them to a file.</summary>
    Public Class TELTANORInstaPrint
        Private ReadOnly _lines As New List(Of String)

        Public Property FileSaveLocation As String
        Public Property SetDefaultFontSize As Font = New Font("Courier New", 10)
        Public Property SetFormWidth As Integer = 800

        Public Sub ClearText()
            _lines.Clear()
        End Sub

        ''' <summary>Adds a line, indented by indent spaces.</summary>
        Public Sub AddLine(ByVal text As String, ByVal indent As Integer)
            _lines.Add(Space(Math.Max(indent, 0)) & If(text, ""))
        End Sub

        ''' <summary>Shows the lines in a window (modal when asked); its Print writes the page file.</summary>
        Public Sub ShowInstaPrint(ByVal modal As Boolean)
            Dim win As New Form With {.Text = "Print Preview", .Width = SetFormWidth, .Height = 600, .Name = "InstaPrint"}
            Dim box As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                         .Dock = DockStyle.Fill, .Font = SetDefaultFontSize, .Text = String.Join(vbCrLf, _lines)}
            Dim bar As New ToolStrip()
            Dim lines() As String = _lines.ToArray()
            bar.Items.Add("Print", Nothing, Sub() File.WriteAllLines(TELTANORFormPrinter.PageFile(win.Name, ".txt"), lines))
            win.Controls.Add(box)
            win.Controls.Add(bar)
            If modal Then win.ShowDialog() Else win.Show()
        End Sub
    End Class

End Namespace
