''' <summary>
''' Imports sample files of each supported format into a chosen trace by the same dialog path a user
''' takes, then reads the stored points back from respuesta. Each test picks the software in
''' ComboBox41 and the trace in ComboBox42 through Import, which fires the import dialog's FileOk
''' handler. Traces are indexed by number and their points from 1. The assertions cover skipped
''' lines, phase unwrapping, when phase is kept or read as 0, and the ticking of the trace's Active
''' box.
''' </summary>
Public Class ImportTests

    ''' <summary>
    ''' Exact Single equality works here because every expected value is a whole number, which
    ''' parsing gives back exactly.
    ''' </summary>
    Private Shared Sub AssertPoint(ByVal form As CURVA, ByVal trace As Integer, ByVal index As Integer, ByVal frequency As Single, ByVal level As Single, ByVal phase As Single)
        Dim point = form.respuesta(trace).frecuencia(index)
        Assert.Equal(frequency, point.frecuencia)
        Assert.Equal(level, point.nivel)
        Assert.Equal(phase, point.angulo_de_fase)
    End Sub

    <Fact>
    Public Sub SatLive_import_skips_star_lines_unwraps_phase_and_ticks_the_trace_Active_box()
        Using form = ShownForm()
            form.CheckBox44.Checked = True               ' trace 2: Add to sum
            Import(form, "Sat-Live txt", 2, "20.0 -3.0 10.0" & vbCrLf & "* comment" & vbCrLf & "100.0  0.0 -170.0" & vbCrLf & "1000.0 -6.0 175.0" & vbCrLf &
                   "2000.0 -6.0 170.0" & vbCrLf & "4000.0 -6.0 -175.0" & vbCrLf)

            ' Five points, not six: the line starting with a star is dropped.
            Assert.Equal(5, form.respuesta(2).numero_de_frecuencias)
            AssertPoint(form, 2, 1, 20, -3, 10)
            AssertPoint(form, 2, 2, 100, 0, -170)
            ' 175 after -170 is a wrap: it becomes -185.
            AssertPoint(form, 2, 3, 1000, -6, -185)
            ' -175 after 170 wraps the other way, so it ends 15 degrees above -190.
            AssertPoint(form, 2, 5, 4000, -6, -175)
            ' The sum made by the import already follows the unwrapped phase.
            Dim sumPoint = form.respuesta(11).frecuencia(229)
            ' The sum's phase at its point 229 must match trace 2's interpolated phase at that
            ' same frequency to one decimal place, so the sum was built after unwrapping.
            Assert.Equal(CDbl(form.respuesta(2).grados_en(sumPoint.frecuencia)), CDbl(sumPoint.angulo_de_fase), 1)
            Assert.True(form.respuesta(2).estado)
            Assert.True(form.respuesta(2).curva_importada)
            Assert.True(form.trazo_active_checkbox(2).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Smaart_import_reads_the_phase_column_only_when_the_header_names_it()
        Using form = ShownForm()
            Import(form, "Smaart 7 txt", 3, "Smaart 7" & vbLf & "Frequency" & vbTab & "Magnitude" & vbTab & "Phase" & vbLf &
                   "100.0" & vbTab & "-3.0" & vbTab & "45.0" & vbLf & "200.0" & vbTab & "*" & vbTab & "*" & vbLf & "400.0" & vbTab & "-1.0" & vbTab & "-30.0" & vbLf)

            ' The 200 Hz row holds stars for level and phase and is skipped, which leaves two
            ' points.
            Assert.Equal(2, form.respuesta(3).numero_de_frecuencias)
            AssertPoint(form, 3, 1, 100, -3, 45)
            AssertPoint(form, 3, 2, 400, -1, -30)
            Assert.True(form.trazo_active_checkbox(3).Checked)

            ' Re-importing into the same trace, this time with no Phase column in the header: the
            ' count of 2 shows that the old points are replaced. The Hz/dB units row is not taken
            ' as a point, and phase reads as 0.
            Import(form, "Smaart 7 txt", 3, "Smaart 7" & vbLf & "Frequency" & vbTab & "Magnitude" & vbLf & "Hz" & vbTab & "dB" & vbLf &
                   "150.0" & vbTab & "-2.0" & vbLf & "300.0" & vbTab & "-4.0" & vbLf)

            Assert.Equal(2, form.respuesta(3).numero_de_frecuencias)
            AssertPoint(form, 3, 1, 150, -2, 0)
            AssertPoint(form, 3, 2, 300, -4, 0)
        End Using
    End Sub

    <Fact>
    Public Sub Csv_import_stores_frequency_and_level_with_phase_0()
        Using form = ShownForm()
            Import(form, "CSV File", 5, "100,-3,45" & vbCrLf & "200,-6,90" & vbCrLf)

            Assert.Equal(2, form.respuesta(5).numero_de_frecuencias)
            ' The file has a third column, yet phase is expected to be 0, so that column is
            ' ignored for CSV.
            AssertPoint(form, 5, 1, 100, -3, 0)
            AssertPoint(form, 5, 2, 200, -6, 0)
            Assert.True(form.trazo_active_checkbox(5).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Custom_txt_import_skips_the_header_lines_given()
        Using form = ShownForm()
            ' TextBox59 gives the number of header lines to skip; with 2, reading starts at the
            ' 100 Hz row.
            form.TextBox59.Text = "2"
            Import(form, "Custom txt file", 6, "header one" & vbLf & "header two" & vbLf &
                   "100.0" & vbTab & "-3.0" & vbTab & "45.0" & vbLf & "400.0" & vbTab & "-1.0" & vbTab & "-30.0" & vbLf)

            Assert.Equal(2, form.respuesta(6).numero_de_frecuencias)
            AssertPoint(form, 6, 1, 100, -3, 45)
            AssertPoint(form, 6, 2, 400, -1, -30)
            Assert.True(form.trazo_active_checkbox(6).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub The_header_lines_box_shows_only_for_Custom_txt_file()
        Using form = ShownForm()
            form.ComboBox41.SelectedItem = "Custom txt file"
            ' Visibility changes as soon as the selection changes, with no file imported.
            Assert.True(form.Panel77.Visible)

            form.ComboBox41.SelectedItem = "Smaart 7 txt"
            Assert.False(form.Panel77.Visible)
        End Using
    End Sub

End Class
