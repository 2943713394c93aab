''' <summary>
''' Drives the real frmMain as Module1 shows it. WinForms objects stay on one thread, so the
''' tests stay in this one class, which xunit runs one test at a time.
''' </summary>
Public Class FrmMainTests

    ''' <summary>
    ''' Searches the whole control tree, nested containers included, and casts the first match; a
    ''' name that is not found throws IndexOutOfRangeException rather than returning Nothing.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub StartsWithAllAndGeneratesFromEachOption()
        Using f As New frmMain
            f.Show()
            Assert.Equal("Simple Password Generator v1.0", f.Text)
            Assert.True(Find(Of RadioButton)(f, "rbtnAll").Checked)
            Dim num = Find(Of NumericUpDown)(f, "NumUpDown")
            Assert.Equal(6D, num.Value)
            Assert.NotNull(Find(Of PictureBox)(f, "PictureBox2").Image)

            ' Each tuple holds a radio button name, the requested length, and the lowest and
            ' highest allowed character; "!" to "~" covers the 94 printable ASCII codes.
            For Each c In {Tuple.Create("rbtnLower", 8, "a"c, "z"c), Tuple.Create("rbtnUpper", 12, "A"c, "Z"c),
                           Tuple.Create("rbtnNums", 30, "0"c, "9"c), Tuple.Create("rbtnAll", 100, "!"c, "~"c)}
                Find(Of RadioButton)(f, c.Item1).Checked = True
                ' The length is set before the click, so the password's exact length can be
                ' checked against it.
                num.Value = c.Item2
                Find(Of Button)(f, "btnGen").PerformClick()
                Dim pass = Find(Of TextBox)(f, "txtPass").Text
                Assert.Equal(c.Item2, pass.Length)
                Assert.All(pass, Sub(ch) Assert.InRange(ch, c.Item3, c.Item4))
            Next
            ' "all" takes symbols too: 100 characters from 94 codes hold at least one.
            Assert.Contains(Find(Of TextBox)(f, "txtPass").Text, Function(ch) Not Char.IsLetterOrDigit(ch))
        End Using
    End Sub

    <Fact>
    Public Sub BannerClickNavigatesToDownloadAddress()
        Dim out As New StringWriter
        Dim saved = Console.Out
        Console.SetOut(out)
        Try
            Using f As New frmMain
                f.Show()
                ' OnClick is protected, so reflection raises the PictureBox's Click event as a
                ' user click would; Navigate then writes the address to the redirected
                ' Console.Out.
                GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Find(Of PictureBox)(f, "PictureBox2"), {EventArgs.Empty})
            End Using
        Finally
            ' Restored in Finally so that a failing click cannot leave later tests writing into
            ' the StringWriter.
            Console.SetOut(saved)
        End Try
        ' Trim drops the line ending that WriteLine appends.
        Assert.Equal("http://www.regnow.com/trialware/download/Download_speedupmypctrial.exe?item=7042-17&affiliate=AFFILIATE_ID", out.ToString().Trim())
    End Sub

    <Fact>
    Public Sub AboutShowsModalDialogThatOkCloses()
        Using f As New frmMain
            f.Show()
            Dim shown As String = Nothing
            Dim modal As Boolean
            ' The modal About form blocks the click call until it closes, so this timer fires
            ' inside the dialog's message loop to read it and press OK; without it the test would
            ' hang.
            Dim t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   ' Stopping first keeps the handler from running a second time
                                   ' while the dialog closes.
                                   t.Stop()
                                   ' ToList copies OpenForms first, because pressing OK closes the
                                   ' form and changes that collection during the loop.
                                   For Each about In Application.OpenForms.OfType(Of Form2)().ToList()
                                       modal = about.Modal
                                       shown = Find(Of Label)(about, "Label1").Text
                                       Find(Of Button)(about, "btnOK").PerformClick()
                                   Next
                               End Sub
            t.Start()
            Find(Of Button)(f, "btnabout").PerformClick()
            t.Dispose()
            Assert.True(modal)
            Assert.Equal("Simple Password Generator v1.0", shown)
            Assert.Empty(Application.OpenForms.OfType(Of Form2)())
            ' A fresh generation shows the main form still works after the dialog, with the
            ' default length of 6.
            Find(Of Button)(f, "btnGen").PerformClick()
            Assert.Equal(6, Find(Of TextBox)(f, "txtPass").Text.Length)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' There is no Using here, because the exit button itself must dispose the form, which the
        ' assertion checks.
        Dim f As New frmMain
        f.Show()
        Find(Of Button)(f, "Button1").PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
