Imports System.Globalization
Imports System.Reflection
Imports Xunit

' Mono's Windows Forms crashes with forms open on two threads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests FrmMain by working its named controls: they set the amount text box, click Calculate, read
''' the four result labels and capture any message box the click raises. CalculateNotice is the
''' shared path for every click; its timer must be running before the click, because PerformClick
''' does not return while a modal box is open. The input-error tests first calculate a valid amount,
''' so they can check that rejected input leaves the labels alone. The last test runs the built
''' assembly under mono and expects it to still be alive after four seconds with nothing written to
''' standard error.
''' </summary>
Public Class FrmMainTests
    ''' <summary>
    ''' Clicks Calculate with the amount given; a timer ticking inside the message box's modal loop
    ''' reads the box's caption and text and closes it. Nothing when no box opened.
    ''' </summary>
    Private Shared Function CalculateNotice(form As FrmMain, amount As String) As String()
        ' Stays Nothing if no second form ever opens, which callers read as "no notice shown".
        Dim notice As String() = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    ' Any open form other than the form under test is taken to be the message box.
                    If box IsNot form Then
                        ' Stopped first so that later ticks cannot read or close another form.
                        timer.Stop()
                        ' The caption comes from Text, but the body is read through reflection
                        ' from the non-public instance field msgbox_text, so this depends on the
                        ' box's type having that field.
                        notice = {box.Text, CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))}
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        form.Controls("txtAmericanDollars").Text = amount
        ' The timer's ticks run inside the box's modal loop, and they are what let PerformClick
        ' return.
        timer.Start()
        CType(form.Controls("btnCalculate"), Button).PerformClick()
        timer.Dispose()
        Return notice
    End Function

    Private Shared Function Results(form As FrmMain) As String()
        Return {form.Controls("lblCalculatedBritishPounds").Text, form.Controls("lblCalculatedMexicanPesos").Text,
                form.Controls("lblCalculatedCanadianDollars").Text, form.Controls("lblCalculatedJapaneseYen").Text}
    End Function

    <Fact>
    Public Sub CalculateShowsEachCurrency()
        ' Fixes the culture so that the group separators and decimal points in the expected
        ' strings match.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Using form As New FrmMain
            form.Show()
            Assert.Null(CalculateNotice(form, "100"))
            Assert.Equal({"67.04", "1,275.25", "105.48", "8,922.00"}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub BlankAmountGetsItsNoticeAndKeepsResults()
        Using form As New FrmMain
            form.Show()
            ' Gives the labels real results to compare against after the rejected input.
            CalculateNotice(form, "1")
            Dim before = Results(form)
            Assert.Equal({"Notification", "Please enter a USD amount."}, CalculateNotice(form, ""))
            Assert.Equal(before, Results(form))
        End Using
    End Sub

    <Theory>
    <InlineData("abc")>
    <InlineData("   ")>
    Public Sub NonNumericAmountGetsItsNoticeAndKeepsResults(amount As String)
        Using form As New FrmMain
            form.Show()
            CalculateNotice(form, "1")
            Dim before = Results(form)
            Assert.Equal({"Notification", "Please enter a numeric value for the USD amount."}, CalculateNotice(form, amount))
            Assert.Equal(before, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Using form As New FrmMain
            form.Show()
            CType(form.Controls("btnExit"), Button).PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        ' The path is quoted so that a location containing spaces reaches mono as one argument.
        Dim start As New ProcessStartInfo("mono", """" & GetType(FrmMain).Assembly.Location & """") With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Using program = Process.Start(start)
            ' Read asynchronously so that a full error pipe cannot stall the child during the
            ' wait.
            Dim errors = program.StandardError.ReadToEndAsync()
            Threading.Thread.Sleep(4000)
            Dim running = Not program.HasExited
            If running Then program.Kill()
            ' Waiting for exit lets the error stream close, so errors.Result can complete.
            program.WaitForExit()
            Assert.True(running)
            Assert.Equal("", errors.Result)
        End Using
    End Sub
End Class
