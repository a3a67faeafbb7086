Imports System.IO
Imports System.Reflection
Imports Xunit

' Forms made on parallel threads crash Mono's X11 driver.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real Form1 as a user would: types into its boxes and clicks its buttons.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own Form1
    ''' with fresh boxes, and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly form As New Zone_Rect.Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Box(ByVal name As String) As Control
        ' Find with True searches every nested container, such as the tab pages. Taking element 0
        ' means a misspelt name fails here with an index error rather than at the assertion.
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Takes pairs of a box's name and the text to put in it.</summary>
    Private Sub Fill(ByVal ParamArray pairs() As String)
        ' Names sit at even indexes and texts at odd ones, so an odd count of arguments fails on
        ' the last pairs(i + 1).
        For i = 0 To pairs.Length - 1 Step 2
            Box(pairs(i)).Text = pairs(i + 1)
        Next
    End Sub

    ''' <summary>A button on a hidden page does not click, so its page is shown first.</summary>
    Private Sub Click(ByVal page As Integer, ByVal button As String)
        CType(Box("TabControl1"), TabControl).SelectedIndex = page
        CType(Box(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the action and returns the text fields of the message box that it shows, which is
    ''' closed so that the action ends; Nothing when no message box is shown.
    ''' </summary>
    Private Function MessageOf(ByVal action As Action) As String
        Dim message As String = Nothing
        ' A Windows Forms timer ticks through the message loop. The message box's own modal loop
        ' keeps pumping while action is blocked inside it, so Tick can run before action returns.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open IsNot form Then
                        ' Each private string field of the dialog is read and joined with "|",
                        ' because its exact layout is not fixed. Callers therefore test with
                        ' Assert.Contains rather than Equal.
                        message = String.Join("|", From field In open.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                                                   Where field.FieldType Is GetType(String) Select CStr(field.GetValue(open)))
                        ' The timer stops before the dialog closes so that a later tick cannot
                        ' close some other form.
                        timer.Stop()
                        open.Close()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
        action()
        ' If no other form ever opened, message is still Nothing here.
        timer.Dispose()
        Return message
    End Function

    Private Sub FillZoneRectExample()
        Fill("TxtLOC_Ax", "100", "TxtLOC_Ay", "200", "TxtLOC_Bx", "300", "TxtLOC_By", "600",
             "TxtMAP_Ax", "50", "TxtMAP_Ay", "60", "TxtMAP_Bx", "250", "TxtMAP_By", "460")
    End Sub

    Private Sub FillMapLocationExample()
        Fill("TextLOC_x", "150", "TextLOC_y", "300",
             "TextLOC_0x", "-50", "TextLOC_0y", "140", "TextLOC_1x", "-486", "TextLOC_1y", "646")
    End Sub

    ''' <summary>
    ''' Checking unlocks the two size boxes, which take 500 x 600 for the calculation; unchecking
    ''' locks them again with 436 x 506.
    ''' </summary>
    Private Sub AssertSizeCheckBox(ByVal check As String, ByVal width As String, ByVal height As String, ByVal calculation As Action)
        CType(Box(check), CheckBox).Checked = True
        Assert.True(Box(width).Enabled AndAlso Box(height).Enabled)
        ' These boxes keep the text 500 and 600 only while checked, which is what the calculation
        ' passed in sees.
        Fill(width, "500", height, "600")
        calculation()
        CType(Box(check), CheckBox).Checked = False
        Assert.False(Box(width).Enabled OrElse Box(height).Enabled)
        Assert.Equal("436 x 506", Box(width).Text & " x " & Box(height).Text)
    End Sub

    <Fact>
    Public Sub EntryPointRunsForm1()
        ' The assembly's entry point must be declared on Form1, so starting the program leads to
        ' this form.
        Assert.Equal(GetType(Zone_Rect.Form1), GetType(Zone_Rect.Form1).Assembly.EntryPoint.DeclaringType)
    End Sub

    <Fact>
    Public Sub ZoneRectCalculatorShowsAndCopiesTheZoneRect()
        FillZoneRectExample()
        Click(0, "BtnCalc")
        ' The last two numbers are the first two offset by the map size. With the default 436 x
        ' 506: -50 - 436 = -486 and 140 + 506 = 646.
        Assert.Equal("-50, 140, -486, 646", Box("TxtZoneRect").Text)
        Assert.Equal("-50, 140, -486, 646", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ZoneRectCalculatorStopsAtAnEmptyOrNonNumericBox()
        FillZoneRectExample()
        ' An empty box brings up the first message; "4x" on the next line is not empty but is not
        ' a number, so it brings up the second.
        Fill("TxtMAP_By", "")
        Assert.Contains("Error. Please fill out all necessary fields and try again.", MessageOf(Sub() Click(0, "BtnCalc")))
        Fill("TxtMAP_By", "4x")
        Assert.Contains("Error. Please enter numbers only.", MessageOf(Sub() Click(0, "BtnCalc")))
        ' Neither failed click writes anything into the result box.
        Assert.Equal("", Box("TxtZoneRect").Text)
    End Sub

    <Fact>
    Public Sub ZoneRectCalculatorSizeCheckBoxChangesTheSize()
        FillZoneRectExample()
        AssertSizeCheckBox("CheckBox1", "TxtMAP_1x", "TxtMAP_1y",
            Sub()
                Click(0, "BtnCalc")
                ' The same offsets with the checked size 500 x 600: -50 - 500 = -550 and 140 + 600
                ' = 740.
                Assert.Equal("-50, 140, -550, 740", Box("TxtZoneRect").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ZoneRectCalculatorClearEmptiesThePointsAndTheZoneRect()
        FillZoneRectExample()
        Click(0, "BtnCalc")
        ' BtnCalc runs first so that Clear is seen emptying a filled result box as well as the
        ' inputs.
        Click(0, "BtnClear")
        For Each name In {"TxtLOC_Ax", "TxtLOC_Ay", "TxtLOC_Bx", "TxtLOC_By", "TxtMAP_Ax", "TxtMAP_Ay", "TxtMAP_Bx", "TxtMAP_By", "TxtZoneRect"}
            Assert.Equal("", Box(name).Text)
        Next
    End Sub

    <Fact>
    Public Sub MapLocationCalculatorPlacesTheIconFromATypedZoneRect()
        FillMapLocationExample()
        Click(1, "BtnCalculate")
        Assert.Equal("100, 160", Box("TextMAPLoc").Text)
        Assert.Equal("100, 160", Clipboard.GetText())
        Fill("TextIconW", "10", "TextIconH", "10")
        Click(1, "BtnCalculate")
        ' A 10 x 10 icon moves the place by half its size on each axis: 100 - 5 = 95 and 160 - 5 =
        ' 155.
        Assert.Equal("95, 155", Box("TextMAPLoc").Text)
        ' TextMAPLoc is emptied so that the next assertion shows the failed click left it empty.
        Fill("TextLOC_1y", "", "TextMAPLoc", "")
        Assert.Contains("Error. Please fill out all necessary fields and try again.", MessageOf(Sub() Click(1, "BtnCalculate")))
        Assert.Equal("", Box("TextMAPLoc").Text)
    End Sub

    <Fact>
    Public Sub StoredZoneRectNeedsOneAndThenReplacesTheBoxes()
        Dim check = CType(Box("CheckBox3"), CheckBox)
        ' With no zone rect calculated yet, checking shows this message.
        Assert.Contains("A ZoneRect must have already been entered", MessageOf(Sub() check.Checked = True))
        ' The box is unchecked again after that message.
        Assert.False(check.Checked)
        FillMapLocationExample()
        Click(1, "BtnCalculate")
        ' The place is cleared so that the result after checking can only come from the stored
        ' zone rect.
        Fill("TextMAPLoc", "")
        check.Checked = True
        For Each name In {"TextLOC_0x", "TextLOC_0y", "TextLOC_1x", "TextLOC_1y"}
            Assert.False(Box(name).Enabled)
            ' Stored mode fills the corner boxes with a single space rather than leaving them
            ' empty.
            Assert.Equal(" ", Box(name).Text)
        Next
        Click(1, "BtnCalculate")
        Assert.Equal("100, 160", Box("TextMAPLoc").Text)
    End Sub

    <Fact>
    Public Sub StoredZoneRectFromTheZoneRectCalculatorGivesTheSamePlace()
        FillZoneRectExample()
        Click(0, "BtnCalc")
        ' The Zone Rect tab's result is the same -50, 140, -486, 646 that FillMapLocationExample
        ' types. Storing it and giving location 150, 300 must therefore give the same 100, 160.
        CType(Box("CheckBox3"), CheckBox).Checked = True
        Fill("TextLOC_x", "150", "TextLOC_y", "300")
        Click(1, "BtnCalculate")
        Assert.Equal("100, 160", Box("TextMAPLoc").Text)
    End Sub

    <Fact>
    Public Sub MapLocationCalculatorSizeCheckBoxChangesTheSize()
        FillMapLocationExample()
        AssertSizeCheckBox("CheckBox2", "TextMAP_1x", "TextMAP_1y",
            Sub()
                Click(1, "BtnCalculate")
                ' The checked 500 x 600 size moves the place from 100, 160 to 115, 190.
                Assert.Equal("115, 190", Box("TextMAPLoc").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MapLocationCalculatorClearEmptiesItsBoxes()
        FillMapLocationExample()
        Click(1, "BtnCalculate")
        Click(1, "BtnClr")
        For Each name In {"TextLOC_x", "TextLOC_y", "TextLOC_0x", "TextLOC_0y", "TextLOC_1x", "TextLOC_1y", "TextMAPLoc"}
            Assert.Equal("", Box(name).Text)
        Next
    End Sub

    ''' <summary>
    ''' Mono cannot hand a URL to a browser, but first looks it up as a program on PATH: a script
    ''' put there under the URL's own text records that the button ran it.
    ''' </summary>
    <Theory>
    <InlineData(0, "Button1")>
    <InlineData(1, "Button2")>
    Public Sub OnlineSupportOpensTheSupportUrl(ByVal page As Integer, ByVal button As String)
        ' The handler's IL body is read to get the string it passes on, so the URL is not written
        ' out a second time in this test.
        Dim code = GetType(Zone_Rect.Form1).GetMethod(button & "_Click", BindingFlags.NonPublic Or BindingFlags.Instance).GetMethodBody().GetILAsByteArray()
        ' The four bytes after the first byte of value &H72 are read as a token and resolved
        ' through the module's string table.
        Dim url = GetType(Zone_Rect.Form1).Module.ResolveString(BitConverter.ToInt32(code, Array.IndexOf(code, CByte(&H72)) + 1))
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The URL's own text becomes the script path, and its slashes become folders. That is why
        ' the next line creates the script's directory rather than just folder.
        Dim script = folder & "/" & url
        Dim ran = Path.Combine(folder, "ran")
        Directory.CreateDirectory(Path.GetDirectoryName(script))
        ' The script writes its own invoked path ($0) into the file ran, which shows it was run
        ' and under what name.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$0"" > """ & ran & """" & vbLf)
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' Putting folder first on PATH makes the lookup find the script before any real program.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
        Try
            Click(page, button)
        Finally
            ' PATH is put back even if the click throws, so later tests see the original search
            ' path.
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
        ' The script runs in another process, so the test polls up to 50 times at 100 ms, about
        ' five seconds, for ran to appear.
        For i = 1 To 50
            If File.Exists(ran) AndAlso File.ReadAllText(ran).Contains(url) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.StartsWith("http", url)
        ' If the script never ran, ReadAllText throws here because ran does not exist.
        Assert.Contains(url, File.ReadAllText(ran))
    End Sub
End Class
