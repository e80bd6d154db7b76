Imports System.Diagnostics
Imports System.Windows.Forms
''' <summary>
''' A Windows form holding three separate calculators for tire size and gearing figures. Each button
''' handler reads its text boxes as Doubles, stops with a message if any conversion fails, computes
''' one value, rounds it and writes it to a result box. The link label and the panel both open the
''' same address through one helper.
''' </summary>
Public Class frmCalc

    ''' <summary>
    ''' The string goes straight to Process.Start, so the system decides what opens it, and any
    ''' failure there is not handled here.
    ''' </summary>
    Private Sub BrowseTo(ByVal s As String)
        Process.Start(s)
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This reads back the LinkData stored when the form loads.
        BrowseTo(e.Link.LinkData.ToString())
    End Sub

    Private Sub frmCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Characters 0 through 23 of the label text become the clickable link, with the address as
        ' its data.
        LinkLabel1.Links.Add(0, 24, "www.obbeTec.com")
    End Sub

    Private Sub Panel1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseClick
        BrowseTo("www.obbeTec.com")
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' Blank or non-numeric text fails conversion, and the user is asked for numbers.
        On Error Resume Next
        Dim CrossSectionWidth As Double
        Dim AspectRatio As Double
        Dim WheelDiameter As Double
        Dim Inches As Double
        CrossSectionWidth = txtCSW.Text
        AspectRatio = txtAR.Text
        WheelDiameter = txtWD.Text
        If Err.Number <> 0 Then
            MsgBox("Please enter a number in each field.")
            Exit Sub
        End If
        ' The sidewall height is counted twice, above and below the rim, and millimetres are
        ' turned into inches. For 285/75R16, 285 × 0.75 × 2 / 25.4 + 16 ≈ 32.83.
        Inches = CrossSectionWidth * (AspectRatio / 100) * 2 / 25.4 + WheelDiameter
        ' This keeps one decimal, so 32.83 becomes 32.8.
        Inches = CInt(Inches * 10) / 10
        txtInches.Text = Inches
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnCalcNGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcNGR.Click
        ' As in btnCalc_Click, a failed conversion sets Err, which is checked once after all three
        ' reads.
        On Error Resume Next
        Dim NewTireSize As Double
        Dim OldGearRatio As Double
        Dim OldTireSize As Double
        Dim NewGearRatio As Double
        NewTireSize = txtNTS.Text
        OldGearRatio = txtOGR.Text
        OldTireSize = txtOTS.Text
        If Err.Number <> 0 Then
            MsgBox("Please enter a number in each field.")
            Exit Sub
        End If
        ' A zero old tire size gives a non-finite Double here rather than raising an error.
        NewGearRatio = NewTireSize * OldGearRatio / OldTireSize
        ' This keeps two decimals. For a 35 new tire, a 3.73 ratio and a 31 old tire, 35 × 3.73 /
        ' 31 ≈ 4.2113 becomes 4.21.
        NewGearRatio = CInt(NewGearRatio * 100) / 100
        txtNGR.Text = NewGearRatio
    End Sub

    Private Sub btnOverallRatio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOverallRatio.Click
        On Error Resume Next
        Dim AxleRatio As Double
        Dim TransferRatio As Double
        Dim TransmissionRatio As Double
        Dim OverallRatio As Double
        TransmissionRatio = txtTR.Text
        TransferRatio = txtTCR.Text
        AxleRatio = txtAxleRatio.Text
        If Err.Number <> 0 Then
            MsgBox("Please enter a number in each field.")
            Exit Sub
        End If
        ' The three stages multiply, so 4.0 × 2.72 × 4.10 = 44.608, which is rounded below to
        ' 44.61.
        OverallRatio = TransmissionRatio * TransferRatio * AxleRatio
        OverallRatio = CInt(OverallRatio * 100) / 100
        txtOverallRatio.Text = OverallRatio
    End Sub

End Class
