' Converts between location coordinates and pixel positions on a map image, using two tabs of one
' form that share state through public fields. The first tab takes two reference points, each
' known both as a location and as a map pixel. From them it derives the location units per pixel
' and the location at pixel 0,0, and builds a four-number ZoneRect. The second tab turns a
' location back into an icon's pixel position, using either a ZoneRect typed into its boxes or the
' values the first tab last stored. Each calculation checks its boxes with ValidateBox first and
' copies its result to the clipboard.
Option Explicit On

Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Post Initialize "

    Public TabPlace As String = "1"
    Public Checkbox As String = "Disabled"
    Public CheckboxSize As String = "Disabled"
    Public CheckboxRect As String = "Enabled"

    Public strTextBeforeChange As String
    ''' <summary>
    ''' Location units per map pixel on each axis. BtnCalc writes them, and so does BtnCalculate
    ''' when CheckBox3 is unchecked; BtnCalculate reads them in either case. A value of 0 means
    ''' neither has run yet, which CheckBox3 relies on.
    ''' </summary>
    Public wdpp_x As Double
    Public wdpp_y As Double
    ''' <summary>
    ''' Location of pixel 0,0, kept with the X sign unflipped and rounded to whole units.
    ''' </summary>
    Public LOC_0x As Double
    Public LOC_0y As Double
    Public LOC_1x As Double
    Public LOC_1y As Double

    ''' <summary>
    ''' Pixel coordinates of the map's top-left corner. Every formula offsets by them, and nothing
    ''' in this form changes them from 0.
    ''' </summary>
    Public MAP_0x As Double = 0
    Public MAP_0y As Double = 0

#End Region

#Region " Shared Functions "
    ''' <summary>
    ''' The parameter is untyped, so .Text is late bound and any control with a Text property works.
    ''' On failure the function shows a message and returns Nothing, which compares as an empty
    ''' string, so the caller's &lt;&gt; "safe" test is true. IsNumeric also accepts forms such as "
    ''' 12 " or "1e3".
    ''' </summary>
    Public Function ValidateBox(ByVal name)
        If name.Text = "" Then
            MsgBox("Error. Please fill out all necessary fields and try again.")
            Exit Function
        End If

        If IsNumeric(name.Text) = False Then
            MsgBox("Error. Please enter numbers only.")
            Exit Function
        End If

        '------------------------------------------------
        'Send back good to go
        '------------------------------------------------
        ValidateBox = "safe"
    End Function
#End Region

#Region " Form Functions "

    ''' <summary>
    ''' Puts the caret in the first location box so typing can start at once.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set focus
        TxtLOC_Ax.Select()
    End Sub

    ''' <summary>
    ''' Flips on every change event and tracks its own state in the Checkbox string rather than
    ''' reading Checked, so that string must stay in step with the box. The field starts at
    ''' "Disabled", so the first toggle unlocks the MAP_1 boxes, and the next one locks them and
    ''' refills them with the fixed defaults.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Select Case Checkbox
            Case "Enabled"
                TxtMAP_1x.Enabled = False
                TxtMAP_1y.Enabled = False
                TxtMAP_1x.Text = "436"
                TxtMAP_1y.Text = "506"
                Checkbox = "Disabled"
            Case "Disabled"
                TxtMAP_1x.Enabled = True
                TxtMAP_1y.Enabled = True
                Checkbox = "Enabled"
        End Select
    End Sub

    ''' <summary>
    ''' Every box must pass before anything is parsed. The Double assignments below then convert the
    ''' text in the current culture.
    ''' </summary>
    Private Sub BtnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalc.Click
        'Validate entry into text boxes.
        '------------------------------------------------
        If ValidateBox(TxtMAP_Ax) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtMAP_Ay) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtMAP_Bx) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtMAP_By) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtLOC_Ax) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtLOC_Ay) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtLOC_Bx) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtLOC_By) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtLOC_By) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtMAP_1x) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TxtMAP_1y) <> "safe" Then
            Exit Sub
        End If

        '------------------------------------------------
        'Start actual caluclations
        '------------------------------------------------
        '------------------------------------------------
        'Set doubles
        '------------------------------------------------
        Dim MAP_Ax As Double = TxtMAP_Ax.Text
        Dim MAP_Ay As Double = TxtMAP_Ay.Text
        Dim MAP_Bx As Double = TxtMAP_Bx.Text
        Dim MAP_By As Double = TxtMAP_By.Text
        Dim LOC_Ax As Double = TxtLOC_Ax.Text
        Dim LOC_Ay As Double = TxtLOC_Ay.Text
        Dim LOC_Bx As Double = TxtLOC_Bx.Text
        Dim LOC_By As Double = TxtLOC_By.Text
        Dim MAP_1x As Double = TxtMAP_1x.Text
        Dim MAP_1y As Double = TxtMAP_1y.Text

        '------------------------------------------------
        'Calculate - 0,0 is the top left point always
        '------------------------------------------------
        wdpp_x = (LOC_Bx - LOC_Ax) / (MAP_Bx - MAP_Ax)
        wdpp_y = (LOC_By - LOC_Ay) / (MAP_By - MAP_Ay)

        ' Steps back from point B to pixel 0. With the numbers above, LOC_0x = 100 - 2*(75-0) =
        ' -50.
        LOC_0x = LOC_Bx - wdpp_x * (MAP_Bx - MAP_0x)
        LOC_0y = LOC_By - wdpp_y * (MAP_By - MAP_0y)

        ' Projects the MAP_1 pixel forward from point A. With MAP_1x=436, LOC_1x = 2*(436-25) + 0
        ' = 822, which is stored below as -822.
        LOC_1x = wdpp_x * (MAP_1x - MAP_Ax) + LOC_Ax
        LOC_1y = wdpp_y * (MAP_1y - MAP_Ay) + LOC_Ay

        ' Only the X values change sign, so the example prints "-50, 140, -486, 646". LOC_0x
        ' keeps the unflipped value, as the Map Location Calculator stores it, and is flipped
        ' only where it is shown.
        ' Decimal.Round sends halves to the even neighbour, so 2.5 becomes 2. If MAP_Bx equals
        ' MAP_Ax the divisor above is zero, the value is infinite or NaN, and CDec throws.
        LOC_0x = Decimal.Round(CDec(LOC_0x), 0)
        LOC_0y = Decimal.Round(CDec(LOC_0y), 0)
        LOC_1x = Decimal.Round(CDec(LOC_1x), 0) * -1
        LOC_1y = Decimal.Round(CDec(LOC_1y), 0)

        TxtZoneRect.Text = (LOC_0x * -1).ToString & ", " & LOC_0y.ToString & ", " & LOC_1x.ToString & ", " & LOC_1y.ToString

        ' Puts the text on the clipboard so it can be pasted elsewhere. With SetDataObject's
        ' default, the data is not kept after the program exits.
        Clipboard.SetDataObject(TxtZoneRect.Text)
    End Sub

    ''' <summary>
    ''' Leaves the MAP_1 boxes alone, so their values stay in place after a clear.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        'Reset to Default Values
        TxtMAP_Ax.Text = ""
        TxtMAP_Ay.Text = ""
        TxtMAP_Bx.Text = ""
        TxtMAP_By.Text = ""
        TxtLOC_Ax.Text = ""
        TxtLOC_Ay.Text = ""
        TxtLOC_Bx.Text = ""
        TxtLOC_By.Text = ""
        TxtZoneRect.Text = ""
    End Sub

    Private Sub BtnClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClr.Click
        'Reset to Default Values
        TextLOC_x.Text = ""
        TextLOC_y.Text = ""
        TextLOC_0x.Text = ""
        TextLOC_0y.Text = ""
        TextLOC_1x.Text = ""
        TextLOC_1y.Text = ""
        TextMAPLoc.Text = ""
    End Sub
    ''' <summary>
    ''' Converts a location into the top-left pixel of an icon centred on it. It reuses the origin
    ''' and ratios from the first tab when CheckBox3 is checked, and otherwise rebuilds them from
    ''' the ZoneRect boxes.
    ''' </summary>
    Private Sub BtnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalculate.Click
        'Validate entry into text boxes.
        '------------------------------------------------
        If ValidateBox(TextLOC_x) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TextLOC_y) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TextIconW) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TextIconH) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TextMAP_1x) <> "safe" Then
            Exit Sub
        End If
        If ValidateBox(TextMAP_1y) <> "safe" Then
            Exit Sub
        End If

        '------------------------------------------------
        'Start actual caluclations
        '------------------------------------------------
        'Create necessary doubles
        Dim LOC_x As Double = TextLOC_x.Text
        Dim LOC_y As Double
        Dim Imgh As Double
        Dim Imgw As Double = TextIconW.Text
        Dim Imgx As Object
        Dim Imgy As Object


        '------------------------------------------------
        'Calculate
        '------------------------------------------------


        'Check to see if the ZoneRect has been calculated/is being used. If no, get it from these boxes, calculate, and assign it to the variables
        If CheckBox3.CheckState = CheckState.Unchecked Then
            'Looks like ZoneRect hasn't been calculated yet.
            'Check to ensure all boxes are filled in.
            If ValidateBox(TextLOC_0x) <> "safe" Then
                Exit Sub
            End If
            If ValidateBox(TextLOC_0y) <> "safe" Then
                Exit Sub
            End If
            If ValidateBox(TextLOC_1x) <> "safe" Then
                Exit Sub
            End If
            If ValidateBox(TextLOC_1y) <> "safe" Then
                Exit Sub
            End If

            'Set Doubles
            Dim ZoneRectLOC0x As Double = TextLOC_0x.Text
            Dim ZoneRectLOC0y As Double = TextLOC_0y.Text
            Dim ZoneRectLOC1x As Double = TextLOC_1x.Text
            Dim ZoneRectLOC1y As Double = TextLOC_1y.Text
            Dim ZoneRectMAP1x As Double = TextMAP_1x.Text

            'Calculate Variables 
            LOC_0x = ZoneRectLOC0x * -1
            LOC_0y = ZoneRectLOC0y
            wdpp_x = (ZoneRectLOC1x - ZoneRectLOC0x) / ZoneRectMAP1x * -1
            ' Dividing by the Text itself relies on implicit String-to-Double conversion. This box
            ' was validated above, so the conversion succeeds.
            wdpp_y = (ZoneRectLOC1y - ZoneRectLOC0y) / TextMAP_1y.Text
        End If

        'Actually now calculate the pixel locations
        Imgx = (LOC_0x * -1 + LOC_x) / wdpp_x + MAP_0x - Imgw / 2
        Imgx = Decimal.Round(CDec(Imgx), 0)

        LOC_y = TextLOC_y.Text
        Imgh = TextIconH.Text
        Imgy = (LOC_0y * -1 + LOC_y) / wdpp_y + MAP_0y - Imgh / 2
        Imgy = Decimal.Round(CDec(Imgy), 0)

        ' Imgx and Imgy hold rounded Decimals, so the text has no fractional part.
        TextMAPLoc.Text = Imgx.ToString & ", " & Imgy.ToString

        Clipboard.SetDataObject(TextMAPLoc.Text)
    End Sub

    ''' <summary>
    ''' Checking requires a stored, nonzero wdpp_x. Forcing the box back to Unchecked raises this
    ''' handler again with Checked False, which re-enables the boxes. Checking also fills the
    ''' ZoneRect boxes with a space. That space fails IsNumeric, so after unchecking they must be
    ''' refilled before a calculation passes.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        'If Box is checked re-fill textbox with that is necessary for calculation
        Select Case CheckBox3.Checked
            Case False
                TextLOC_0x.Enabled = True
                TextLOC_0y.Enabled = True
                TextLOC_1x.Enabled = True
                TextLOC_1y.Enabled = True
            Case True
                If wdpp_x = 0 Then
                    CheckBox3.CheckState = CheckState.Unchecked
                    MsgBox("Error. A ZoneRect must have already been entered and used for a calculation, or calculated on the other page for this option to be enabled.")
                    Exit Sub
                Else
                    TextLOC_0x.Enabled = False
                    TextLOC_0y.Enabled = False
                    TextLOC_1x.Enabled = False
                    TextLOC_1y.Enabled = False
                    TextLOC_0x.Text = " "
                    TextLOC_0y.Text = " "
                    TextLOC_1x.Text = " "
                    TextLOC_1y.Text = " "
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Works the same way as the first tab's check box, but for the second tab's MAP_1 boxes, with
    ''' its own CheckboxSize string.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Select Case CheckboxSize
            Case "Enabled"
                TextMAP_1x.Enabled = False
                TextMAP_1y.Enabled = False
                TextMAP_1x.Text = "436"
                TextMAP_1y.Text = "506"
                CheckboxSize = "Disabled"
            Case "Disabled"
                TextMAP_1x.Enabled = True
                TextMAP_1y.Enabled = True
                CheckboxSize = "Enabled"
        End Select
    End Sub
    ''' <summary>
    ''' Both buttons open the same web page through the system's default handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Process.Start("http://www.eq2interface.com/forums/showthread.php?p=6065")
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Process.Start("http://www.eq2interface.com/forums/showthread.php?p=6065")
    End Sub

    ''' <summary>
    ''' Makes Enter run the calculation belonging to whichever tab has just been entered.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        AcceptButton = BtnCalc
    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        AcceptButton = BtnCalculate
    End Sub
#End Region

End Class
