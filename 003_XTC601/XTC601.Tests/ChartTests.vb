''' <summary>
''' The chart wrapper's rules that frmMAIN rests on, run through the stand-in control as the
''' program uses it. The tests need an X display (DISPLAY) because the chart lives in a shown form.
''' </summary>
Public Class ChartTests

    ''' <summary>
    ''' Shows a form holding a chart filling it, as frmMAIN's panel does, so the chart's handle and
    ''' with it the hosted control exist.
    ''' </summary>
    Private Shared Function ShowChart(form As Form) As AxiStripChartXControl.AxiStripChartX
        Dim chart As New AxiStripChartXControl.AxiStripChartX()
        chart.Dock = DockStyle.Fill
        form.Size = New Size(600, 300)
        form.Controls.Add(chart)
        form.Show()
        Application.DoEvents()
        Return chart
    End Function

    <Fact>
    Public Sub MembersThrowWithoutTheControl()
        Dim chart As AxiStripChartXControl.AxiStripChartX
        Using form As New Form()
            chart = New AxiStripChartXControl.AxiStripChartX()
            form.Controls.Add(chart)
            Assert.Throws(Of AxiStripChartXControl.AxiStripChartX.InvalidActiveXStateException)(Sub() chart.SetChannelVisible(0, True))
            form.Show()
            Application.DoEvents()
            chart.SetChannelVisible(0, True)
        End Using
        Assert.Throws(Of AxiStripChartXControl.AxiStripChartX.InvalidActiveXStateException)(Sub() chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modePlot)
    End Sub

    <Fact>
    Public Sub ChannelStateAndModeReachTheControl()
        Using form As New Form()
            Dim chart = ShowChart(form)
            Assert.Equal(2, chart.ChannelCount)
            chart.SetChannelVisible(1, False)
            chart.SetChannelTitle(0, "O2")
            chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modeZoomBox
            Assert.True(chart.GetChannelVisible(0))
            Assert.False(chart.GetChannelVisible(1))
            Assert.Equal("O2", chart.GetChannelTitle(0))
            Assert.Equal(iStripChartXControl.TxiStripChartMode.modeZoomBox, chart.ToolBarMode)
        End Using
    End Sub

    ''' <summary>
    ''' The colour goes in as frmMAIN passes it, a QBColor value (an OLE colour, 0x00BBGGRR), and
    ''' comes back through the wrapper's OLE conversion: red stays red, not blue.
    ''' </summary>
    <Fact>
    Public Sub LimitColoursRoundTripAsOleColours()
        Using form As New Form()
            Dim chart = ShowChart(form)
            chart.SetChannelControlLimitUpperColor(0, Microsoft.VisualBasic.Information.QBColor(12))
            chart.SetChannelControlLimitLowerColor(0, Microsoft.VisualBasic.Information.QBColor(10))
            Dim upper As Color = chart.GetChannelControlLimitUpperColor(0)
            Dim lower As Color = chart.GetChannelControlLimitLowerColor(0)
            Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), upper.ToArgb())
            Assert.Equal(Color.FromArgb(0, 255, 0).ToArgb(), lower.ToArgb())
        End Using
    End Sub

    ''' <summary>
    ''' A right button press on the hosted control reaches the wrapper's OnMouseDown, which frmMAIN
    ''' handles to show its menu at e.x, e.y when e.button is 2.
    ''' </summary>
    <Fact>
    Public Sub RightMouseDownReachesOnMouseDown()
        Using form As New Form()
            Dim chart = ShowChart(form)
            Dim received As AxiStripChartXControl.IiStripChartXEvents_OnMouseDownEvent = Nothing
            AddHandler chart.OnMouseDown, Sub(sender, e) received = e
            Dim inner As Control = chart.Controls(0)
            Dim onMouseDown = GetType(Control).GetMethod("OnMouseDown", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
            onMouseDown.Invoke(inner, New Object() {New MouseEventArgs(MouseButtons.Right, 1, 30, 40, 0)})
            Assert.NotNull(received)
            Assert.Equal(2S, received.button)
            Assert.Equal(30, received.x)
            Assert.Equal(40, received.y)
        End Using
    End Sub

End Class
