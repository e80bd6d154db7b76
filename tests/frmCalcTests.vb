' Each test drives a shown frmCalc as its user does: fills the text boxes of a tab, clicks its
' button and reads the result box.
Public Class frmCalcTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new class instance for each test, so every test starts from a fresh form and
    ''' Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly form As New frmCalc()

    Public Sub New()
        ' PerformClick raises Click only on a button that can be selected, which needs the form
        ' shown.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Sub Press(ByVal page As TabPage, ByVal button As Button)
        ' Buttons on a tab page that isn't selected aren't visible, so the page is chosen before
        ' clicking.
        form.TabControl1.SelectedTab = page
        button.PerformClick()
    End Sub

    ' Presses as the user does and closes the message box that comes up; tells whether one came.
    Private Function PressAndDismiss(ByVal page As TabPage, ByVal button As Button) As Boolean
        Dim dismissed = False
        ' A Windows Forms timer ticks through the message loop that a modal box keeps running, so
        ' it can close the box while Press is still blocked.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                           box.Close()
                                           dismissed = True
                                       Next
                                   End Sub
            timer.Start()
            Press(page, button)
        End Using
        Return dismissed
    End Function

    <Fact>
    Public Sub StartShowsBannerAndLinksToTheSite()
        Assert.NotNull(form.Panel1.BackgroundImage)
        Assert.Equal("www.obbeTec.com", form.LinkLabel1.Links(0).LinkData)
    End Sub

    <Fact>
    Public Sub TireHeightInInches()
        form.txtCSW.Text = "285"
        form.txtAR.Text = "75"
        form.txtWD.Text = "R16"
        Assert.True(PressAndDismiss(form.tTireSize, form.btnCalc))
        Assert.Equal("", form.txtInches.Text)
        form.txtWD.Text = "16"
        Press(form.tTireSize, form.btnCalc)
        ' 16 + 2 × 285 × 0.75 / 25.4 ≈ 32.83.
        Assert.Equal("32.8", form.txtInches.Text)
    End Sub

    <Fact>
    Public Sub NewGearRatioAfterTireChange()
        form.txtOGR.Text = "3.73"
        form.txtOTS.Text = "31"
        Assert.True(PressAndDismiss(form.tNewGearRatio, form.btnCalcNGR))
        Assert.Equal("", form.txtNGR.Text)
        form.txtNTS.Text = "35"
        Press(form.tNewGearRatio, form.btnCalcNGR)
        ' 3.73 × 35 / 31 ≈ 4.211.
        Assert.Equal("4.21", form.txtNGR.Text)
    End Sub

    <Fact>
    Public Sub OverallCrawlRatio()
        form.txtTR.Text = "4.03"
        form.txtTCR.Text = "2.72"
        Assert.True(PressAndDismiss(form.tCrawlRatio, form.btnOverallRatio))
        Assert.Equal("", form.txtOverallRatio.Text)
        form.txtAxleRatio.Text = "3.73"
        Press(form.tCrawlRatio, form.btnOverallRatio)
        ' 4.03 × 2.72 × 3.73 ≈ 40.887.
        Assert.Equal("40.89", form.txtOverallRatio.Text)
    End Sub

End Class
