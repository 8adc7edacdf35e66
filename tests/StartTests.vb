<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Showing the form must already set the caption to version and draw both the level and the phase
''' charts.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_draws_both_charts_and_trace_1_switches_on()
        Using form As New CURVA()
            form.Show()
            Assert.Equal(form.version, form.Text)
            Assert.NotNull(form.PictureBox1.Image)
            Assert.NotNull(form.PictureBox2.Image)

            ' Checking CheckBox1 should switch trace 1 on, which shows up as estado on
            ' respuesta(1).
            form.CheckBox1.Checked = True

            Assert.True(form.respuesta(1).estado)
        End Using
    End Sub

End Class
