' Loads stored colour strings, paints sample controls with them, and lets the user pick new
' colours that are written back to the same slots. Each colour travels as a string of the form
' "255,RRR,GGG,BBB" in PCPray.OptionVal. ConvertRGB parses that string into RVal, GVal and BVal,
' and BuildOptString turns those three fields back into the string. Colour handlers follow one
' order: ColorEditor fills the fields, the control is repainted, BuildOptString writes txtRGBVal,
' and that string is stored. Two check boxes mirror the flags "1" or "0" in slots 17 and 22.
Option Strict On
Option Explicit On 

Imports System.Drawing.Color

Public Class PrefEdit

    ''' <summary>
    ''' Scratch buffer shared by ConvertRGB, BuildOptString and the colour handlers. It holds only
    ''' the last colour handled, so each read must follow the call that set it.
    ''' </summary>
    Public txtRGBVal As String
    Public Opaque As Integer
    ''' <summary>
    ''' Component values from 0 to 255, set by ConvertRGB or ColorEditor and read by the FromArgb
    ''' calls and BuildOptString. They are overwritten for each colour, not kept per control.
    ''' </summary>
    Public RVal As Integer
    Public GVal As Integer
    Public BVal As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' For each slot, the string is placed in txtRGBVal and parsed before painting. The paint lines
    ''' must come after ConvertRGB or they use the previous slot's colour. Alpha is forced to 255,
    ''' so every swatch is opaque.
    ''' </summary>
    Public Sub PrefEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Opaque = 0
        RVal = 0
        BVal = 0
        GVal = 0
        txtRGBVal = ""
        'Form Background
        txtRGBVal = PCPray.OptionVal(18)
        ConvertRGB()
        lblForm.BackColor = FromArgb(255, RVal, GVal, BVal)
        txtBoxMainFrm.BackColor = FromArgb(255, RVal, GVal, BVal)
        lblView.BackColor = FromArgb(255, RVal, GVal, BVal)
        lblTimer.BackColor = FromArgb(255, RVal, GVal, BVal)
        'Button Colors
        txtRGBVal = PCPray.OptionVal(3)
        'Change RGBString to RVal + GVal + BVal
        ConvertRGB()
        btnSleep.BackColor = FromArgb(255, RVal, GVal, BVal)
        txtRGBVal = PCPray.OptionVal(4)
        ConvertRGB()
        btnAddReq.BackColor = FromArgb(255, RVal, GVal, BVal)
        txtRGBVal = PCPray.OptionVal(0)
        'Change RGBString to RVal + GVal + BVal
        ConvertRGB()
        btnExport.BackColor = FromArgb(255, RVal, GVal, BVal)
        txtRGBVal = PCPray.OptionVal(6)
        ConvertRGB()
        txtBoxPraise.BackColor = FromArgb(255, RVal, GVal, BVal)
        txtRGBVal = PCPray.OptionVal(5)
        ConvertRGB()
        txtBoxAns.BackColor = FromArgb(255, RVal, GVal, BVal)
        'Grid Colors
        txtRGBVal = PCPray.OptionVal(11)
        ConvertRGB()
        lblGridVBackColor.BackColor = FromArgb(255, RVal, GVal, BVal)
        Label8.BackColor = FromArgb(255, RVal, GVal, BVal)
        Label9.BackColor = FromArgb(255, RVal, GVal, BVal)
        txtRGBVal = PCPray.OptionVal(12)
        ConvertRGB()
        lblGridAltBackColor.BackColor = FromArgb(255, RVal, GVal, BVal)
        Label10.BackColor = FromArgb(255, RVal, GVal, BVal)
        Label11.BackColor = FromArgb(255, RVal, GVal, BVal)
        txtRGBVal = PCPray.OptionVal(19)
        ConvertRGB()
        btnReqMemo.BackColor = FromArgb(255, RVal, GVal, BVal)
        'Grid Checkbox
        If PCPray.OptionVal(17) = "1" Then
            lblGridVBackColor.BorderStyle = BorderStyle.FixedSingle
            Label8.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            Label9.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            lblGridAltBackColor.BorderStyle = BorderStyle.FixedSingle
            Label10.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            Label11.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            CheckBox1.Checked = True
        Else
            lblGridVBackColor.BorderStyle = BorderStyle.None
            Label8.BorderStyle = Windows.Forms.BorderStyle.None
            Label9.BorderStyle = Windows.Forms.BorderStyle.None
            lblGridAltBackColor.BorderStyle = BorderStyle.None
            Label10.BorderStyle = Windows.Forms.BorderStyle.None
            Label11.BorderStyle = Windows.Forms.BorderStyle.None
            CheckBox1.Checked = False
        End If
        'UserPref Checkbox
        If PCPray.OptionVal(22) = "1" Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Reads txtRGBVal and writes RVal, GVal and BVal.
    ''' </summary>
    Public Sub ConvertRGB()
        ' The fixed positions depend on the three-digit padding from BuildOptString. For
        ' "255,012,034,056", Mid at 5, 9 and 13 returns "012", "034" and "056", giving 12, 34 and
        ' 56. A string without that layout misreads the fields, and a non-numeric piece makes CInt
        ' throw.
        RVal = CInt(Mid(txtRGBVal, 5, 3))
        GVal = CInt(Mid(txtRGBVal, 9, 3))
        BVal = CInt(Mid(txtRGBVal, 13, 3))
    End Sub

    ''' <summary>
    ''' Returns True only when the dialog is confirmed. The chosen colour's alpha is ignored because
    ''' callers rebuild it with 255.
    ''' </summary>
    Public Function ColorEditor() As Boolean
        ' Cancel returns False and leaves the colour values as they were, so the caller paints and
        ' stores nothing.
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return False
        RVal = ColorDialog1.Color.R
        BVal = ColorDialog1.Color.B
        GVal = ColorDialog1.Color.G
        Return True
    End Function

    Private Sub btnSleep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSleep.Click
        'Sleep Button back color
        If Not ColorEditor() Then Exit Sub
        btnSleep.BackColor = FromArgb(255, RVal, GVal, BVal)
        ' BuildOptString must run after ColorEditor so that txtRGBVal reflects the new fields
        ' before it is stored in slot 3.
        BuildOptString()
        PCPray.OptionVal(3) = txtRGBVal
    End Sub

    Private Sub btnAddReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddReq.Click
        'Add Request Button Back Color
        If Not ColorEditor() Then Exit Sub
        btnAddReq.BackColor = FromArgb(255, RVal, GVal, BVal)
        BuildOptString()
        PCPray.OptionVal(4) = txtRGBVal
    End Sub

    Private Sub TxtBoxPraise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtBoxPraise.Click
        'PCP Tools Button Back-Color
        If Not ColorEditor() Then Exit Sub
        txtBoxPraise.BackColor = FromArgb(255, RVal, GVal, BVal)
        BuildOptString()
        PCPray.OptionVal(6) = txtRGBVal
    End Sub

    Private Sub TxtBoxAns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtBoxAns.Click
        'AnsRequest Button Back-Color
        If Not ColorEditor() Then Exit Sub
        txtBoxAns.BackColor = FromArgb(255, RVal, GVal, BVal)
        BuildOptString()
        PCPray.OptionVal(5) = txtRGBVal
    End Sub

    ''' <summary>
    ''' Repaints three labels so the grid preview stays uniform, then stores one colour in slot 11.
    ''' </summary>
    Private Sub lblGridVBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGridVBackColor.Click
        'Grid Background Color Visible Only and Non-Requested Txtboxes
        If Not ColorEditor() Then Exit Sub
        lblGridVBackColor.BackColor = FromArgb(255, RVal, GVal, BVal)
        Label8.BackColor = FromArgb(255, RVal, GVal, BVal)
        Label9.BackColor = FromArgb(255, RVal, GVal, BVal)
        BuildOptString()
        PCPray.OptionVal(11) = txtRGBVal
    End Sub

    Private Sub lblGridAltBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGridAltBackColor.Click
        'Alt bbg color on Grid for Accordian look
        If Not ColorEditor() Then Exit Sub
        lblGridAltBackColor.BackColor = FromArgb(255, RVal, GVal, BVal)
        Label10.BackColor = FromArgb(255, RVal, GVal, BVal)
        Label11.BackColor = FromArgb(255, RVal, GVal, BVal)
        BuildOptString()
        PCPray.OptionVal(12) = txtRGBVal
    End Sub

    ''' <summary>
    ''' Fires both on user clicks and when PrefEdit_Load sets Checked. It keeps the six grid labels'
    ''' borders and slot 17 in step.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        'CheckBox to turn on Gridlines
        If CheckBox1.Checked = True Then
            lblGridVBackColor.BorderStyle = BorderStyle.FixedSingle
            Label8.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            Label9.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            lblGridAltBackColor.BorderStyle = BorderStyle.FixedSingle
            Label10.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            Label11.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            ' Assigning the value the box already has does not raise CheckedChanged again, so this
            ' line does not recurse.
            CheckBox1.Checked = True
            PCPray.OptionVal(17) = "1"
        Else
            lblGridVBackColor.BorderStyle = BorderStyle.None
            Label8.BorderStyle = Windows.Forms.BorderStyle.None
            Label9.BorderStyle = Windows.Forms.BorderStyle.None
            lblGridAltBackColor.BorderStyle = BorderStyle.None
            Label10.BorderStyle = Windows.Forms.BorderStyle.None
            Label11.BorderStyle = Windows.Forms.BorderStyle.None
            CheckBox1.Checked = False
            PCPray.OptionVal(17) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Does the reverse of ConvertRGB. The output has fixed field widths whenever each value is
    ''' between 0 and 255.
    ''' </summary>
    Public Sub BuildOptString()
        'Chage RVal to StringRVal + GVal to StringGVal + BVal to StringBVal -- to use this output in PCPray.OptionVal()
        'This class also add a "255" in front of the string so that it resembles the ARGB values -- F16 editor will generate its own 255 standard
        Dim StringBVal As String
        Dim StringGVal As String
        Dim StringRVal As String

        ' Str puts a leading space before non-negative numbers, and LTrim removes it so that Len
        ' counts digits only.
        StringRVal = LTrim(Str(RVal))

        StringGVal = LTrim(Str(GVal))
        StringBVal = LTrim(Str(BVal))
        'Begin string conversion for string storage
        Select Case Len(StringRVal) 'R value assignment and normalization
            Case 0
                StringRVal = "000"
            Case 1
                StringRVal = "00" & StringRVal
            Case 2
                StringRVal = "0" & StringRVal
            Case Else
                StringRVal = StringRVal
        End Select
        Select Case Len(StringGVal)
            Case 0
                StringGVal = "000"
            Case 1
                StringGVal = "00" & StringGVal
            Case 2
                StringGVal = "0" & StringGVal
            Case Else
                StringGVal = StringGVal
        End Select
        Select Case Len(StringBVal)
            Case 0
                StringBVal = "000"
            Case 1
                StringBVal = "00" & StringBVal
            Case 2
                StringBVal = "0" & StringBVal
            Case Else
                StringBVal = StringBVal
        End Select
        'Assign the CRGBString of RGB values with the Literal 255
        txtRGBVal = "255," & StringRVal & "," & StringGVal & "," & StringBVal
    End Sub

    ''' <summary>
    ''' Slot 18 covers the four form-background samples, the same controls PrefEdit_Load paints from
    ''' it.
    ''' </summary>
    Private Sub btnMainFrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainFrm.Click
        'Changes Forms background color and button backcolors
        If Not ColorEditor() Then Exit Sub
        lblForm.BackColor = FromArgb(255, RVal, GVal, BVal)
        txtBoxMainFrm.BackColor = FromArgb(255, RVal, GVal, BVal)
        lblView.BackColor = FromArgb(255, RVal, GVal, BVal)
        lblTimer.BackColor = FromArgb(255, RVal, GVal, BVal)
        BuildOptString()
        PCPray.OptionVal(18) = txtRGBVal
    End Sub

    ''' <summary>
    ''' Close saves nothing itself, because each colour or flag handler has already written its slot
    ''' when the change was made.
    ''' </summary>
    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Close()
    End Sub

    ''' <summary>
    ''' Slot 0 is painted on btnExport at load and updated here, using the same order as the other
    ''' colour handlers.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        'Export Request Background Color
        If Not ColorEditor() Then Exit Sub
        btnExport.BackColor = FromArgb(255, RVal, GVal, BVal)
        BuildOptString()
        PCPray.OptionVal(0) = txtRGBVal
    End Sub

    ''' <summary>
    ''' Unlike CheckBox1, this box has no preview; it only mirrors its state into slot 22 as "1" or
    ''' "0".
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox2.Checked = True
            PCPray.OptionVal(22) = "1"
        Else
            CheckBox2.Checked = False
            PCPray.OptionVal(22) = "0"
        End If
    End Sub
End Class
