''' <summary>
''' Switches trace 1 on, then drives its filter, gain, delay and polarity controls in turn, checking
''' the level and phase that respuesta(1) reports at single frequencies.
''' </summary>
Public Class TraceTests

    ' Trace 1 starts flat: 0 dB and 0 degrees from 20 Hz to 20480 Hz.

    <Fact>
    Public Sub Trace_controls_apply_filters_gain_delay_and_polarity()
        Using form = ShownForm()
            Dim trace = form.respuesta(1)
            form.CheckBox1.Checked = True

            form.CheckBox2.Checked = True                ' LPF
            form.NumericUpDown10.Value = 1000
            form.ComboBox68.SelectedIndex = 0            ' Butterworth 6dB/Oct
            ' A first-order low-pass is at half power at its cutoff, which is -3.01 dB.
            Assert.Equal(-3.01, CDbl(trace.nivel_en(1000)), 2)
            form.ComboBox68.SelectedIndex = 4            ' Linkwitz-Riley 12dB/Oct
            ' Linkwitz-Riley 12dB/Oct is two first-order sections of -3.01 dB each, so -6.02 dB at
            ' cutoff.
            Assert.Equal(-6.02, CDbl(trace.nivel_en(1000)), 2)
            form.CheckBox2.Checked = False

            form.CheckBox3.Checked = True                ' HPF
            form.NumericUpDown11.Value = 100
            form.ComboBox1.SelectedIndex = 1             ' Butterworth 12dB/Oct
            Assert.Equal(-3.01, CDbl(trace.nivel_en(100)), 2)
            form.CheckBox3.Checked = False

            form.NumericUpDown8.Value = 6                ' gain
            Assert.Equal(6, CDbl(trace.nivel_en(500)), 3)

            form.NumericUpDown9.Value = 1                ' delay, ms
            ' At 1000 Hz, 1 ms is one whole period: 360 × 1000 × 0.001 = 360 degrees of lag.
            Assert.Equal(-360, CDbl(trace.grados_en(1000)), 1)

            form.ComboBox58.SelectedIndex = 1            ' Inverted
            ' Inverting moves the -360 degrees by 180, giving -180.
            Assert.Equal(-180, CDbl(trace.grados_en(1000)), 1)
        End Using
    End Sub

End Class
