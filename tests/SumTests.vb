''' <summary>
''' Checks the sum curve in respuesta(11), built from the traces ticked for summing, and the copy of
''' it into another curve slot. Each test takes a shown form from ShownForm, works its controls and
''' reads levels back with nivel_en at 1000 Hz.
''' </summary>
Public Class SumTests

    ' Traces 1 and 2 start equal and flat at 0 dB, so their sum is 6.02 dB.

    <Fact>
    Public Sub Sum_curve_of_two_equal_traces_is_6_dB_above_them()
        Using form = ShownForm()
            form.CheckBox34.Checked = True               ' trace 1: Add to sum
            form.CheckBox44.Checked = True               ' trace 2: Add to sum
            form.CheckBox79.Checked = True               ' Sum curve active

            Assert.True(form.respuesta(11).estado)
            Assert.Equal(480, form.respuesta(11).numero_de_frecuencias)
            ' Two equal in-phase traces double the amplitude, and 20·log10(2) ≈ 6.02 dB.
            Assert.Equal(6.02, CDbl(form.respuesta(11).nivel_en(1000)), 2)
        End Using
    End Sub

    <Fact>
    Public Sub Copy_sum_to_curve_keeps_the_points_after_the_sum_changes()
        Using form = ShownForm()
            form.CheckBox34.Checked = True
            form.CheckBox44.Checked = True
            ' The combo text names the target slot, so Button29 copies the sum into respuesta(5).
            form.ComboBox102.Text = "5"
            form.Button29.PerformClick()

            Dim copy = form.respuesta(5)
            Assert.Equal(480, copy.numero_de_frecuencias)
            For i = 1 To 480
                Assert.Equal(form.respuesta(11).frecuencia(i).frecuencia, copy.frecuencia(i).frecuencia)
                Assert.Equal(form.respuesta(11).frecuencia(i).nivel, copy.frecuencia(i).nivel)
            Next
            Assert.True(copy.curva_importada)
            Assert.True(form.trazo_active_checkbox(5).Checked)

            form.CheckBox44.Checked = False              ' trace 2 leaves the sum
            ' Only trace 1 at 0 dB is left in the sum, while the copy keeps 6.02 dB, so it holds
            ' its own points.
            Assert.Equal(0, CDbl(form.respuesta(11).nivel_en(1000)), 2)
            Assert.Equal(6.02, CDbl(copy.nivel_en(1000)), 2)
        End Using
    End Sub

End Class
