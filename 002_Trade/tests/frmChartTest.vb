Imports System.Windows.Forms.DataVisualization.Charting

Public Class frmChartTest

    <Fact>
    Public Sub ShowsWithIconAndChartArea()
        Using form As New frmChart()
            form.Show()
            ' Processes pending window messages so events queued by Show run before the
            ' assertions.
            Application.DoEvents()
            ' Looks the control up by the key "Chart"; DirectCast throws if that control is not a
            ' Chart.
            Dim chart = DirectCast(form.Controls("Chart"), Chart)
            Assert.True(form.Visible)
            Assert.NotNull(form.Icon)
            Assert.Equal("ChartArea1", chart.ChartAreas(0).Name)
        End Using
    End Sub

End Class
