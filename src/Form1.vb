Imports System.IO.Ports


Public Class Form1
    ''' <summary>
    ''' There is one level per received frame. datosSetPoint keeps the matching set point at the
    ''' same index.
    ''' </summary>
    Public datos As List(Of Integer)
    Public datosSetPoint As List(Of Integer)
    Public x As Integer
    ''' <summary>
    ''' x_zoom is the number of pixels between samples. y_zoom / 4 scales the vertical axis.
    ''' </summary>
    Public x_zoom As Integer, y_zoom As Integer

    Public y As Integer

#Region "Formularios"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Aca ponemos la inicialización del Combobox
        'Nos aseguramos que la propiedad DataSource está vinculada a un conjunto de cadenas
        Dim myPorts As String()

        myPorts = System.IO.Ports.SerialPort.GetPortNames()
        ComboBox1.DataSource = myPorts.Clone() 'La propiedad DataSource vincula ComboBox con la serie de números devuelta por GetPortNames.

        'Seleccionamos la velocidad por defecto (9600bps)
        ComboBox2.SelectedIndex = 2            'Con esto quedamos filtrados para que el usuario seleccione

        datos = New List(Of Integer)
        datosSetPoint = New List(Of Integer)
        ' This resets the scroll extent to start from the left edge.
        Button5.Left = 10

        x_zoom = 10 ' valor inicial del zoom en el eje x
        y_zoom = 4  ' valor inicial del zoom en el eje y

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Este evento se repite cada cierta ms dependiendo de como se ha programado en la propiedad "Interval"

        Dim Dato As Integer

        Try
            If (PuertoSerial.BytesToRead > 2) Then

                ' Each frame is a '$' followed by a level byte and then a set-point byte, so at
                ' least 3 bytes must be waiting. Characters other than '$' are read and dropped
                ' until the next marker.
                While (PuertoSerial.BytesToRead > 2)
                    Try
                        'Identify Frames
                        If (Chr(PuertoSerial.ReadChar()) = "$") Then
                            'get the two messages, tank level and set point
                            Dato = PuertoSerial.ReadByte
                            datos.Add(Dato) ' agrego ahora
                            'modificamos la altura del tanque mediante este procedimiento

                            ModificarNivel(Dato)

                            'agrego los datos al textbox
                            txt_nivel.Text = Convert.ToString(Dato)

                            'get the set point message 
                            Dato = PuertoSerial.ReadByte
                            datosSetPoint.Add(Dato)
                            'agrego los datos al componente trackbar
                            TrackBar2.Value = Dato
                            'agrego los datos al textbox
                            txt_point.Text = Convert.ToString(Dato)


                            'pongo el valor Left para poder simular el scroll
                            Button5.Left += x_zoom 'Aca es donde mi controlador desplaza
                            'llevamos el scroll horizontal al final de la grafica
                            grafico.HorizontalScroll.Value = grafico.HorizontalScroll.Maximum
                            grafico.Invalidate()
                        End If
                    Catch ex As Exception

                    End Try
                End While
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LIMPIAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LIMPIAR.Click
        'Borramos todos los datos recibidos
        datos.Clear()
        datosSetPoint.Clear()
        grafico.Invalidate()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Creamos un aplicacion Excel
        Dim xlApp As Excel.Application = New Excel.Application()

        'Abrimos un workbook
        Dim xlWorkBook As Excel.Workbook = xlApp.Workbooks.Open(Environment.CurrentDirectory & "\" & "vbexcel.xls")

        'Escogemos una worksheet
        Dim xlWorkSheet1 As Excel.Worksheet = xlWorkBook.Worksheets("REGISTRO")

        Dim RANGO As Excel.Range = xlWorkSheet1.UsedRange
        'Leemos la celda de difrentes formas

        Dim xRng As Object = RANGO.Cells(1, 6)
        ' Column F of the first used row holds the number of rows already written, so each export
        ' appends below the previous one.
        Dim nro As Integer = xRng.value

        Try


            Dim hora As DateTime = Date.Now

            ' Cells are relative to the top-left of UsedRange. Example: with nro = 10 and 3
            ' readings, the timestamp goes in row 12 column 1, values in rows 12 to 14 column 2,
            ' and the counter becomes 13.
            Dim xlRange As Object = RANGO.Cells(nro + 2, 1)

            xlRange.value = hora.ToShortDateString & " " & hora.ToLongTimeString


            For i As Integer = 1 To datos.Count
                xlRange = RANGO.Cells(i + nro + 1, 2)
                xlRange.value = datos(i - 1)
            Next

            xRng.value = nro + datos.Count
        Catch ex As Exception
            MsgBox("No se pudo guardar en Excel. Motivo: " & ex.Message)
        End Try


        ' The workbook is saved and Excel quits even when the writes above fail.
        xlWorkBook.Save()
        xlWorkBook.Close()
        xlApp.Quit()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Botón para abrir el puerto serie

        'Cogemos el combobox1.selectedvalue y lo asignamos al nombre del puerto
        Try
            ' The port is closed first so a second press can reopen it with a new name or speed.
            PuertoSerial.Close()
            Label1.Visible = False
        Catch ex As Exception

        End Try
        'Este es el primer campo que pide el puerto y que es el nombre de puerto
        PuertoSerial.PortName = ComboBox1.SelectedValue

        Try
            'Ahora le damos la velocidad del puerto al guardar la info en ComboBox2
            'Esto activa el cuadro de dilogo solo el la ComboBox2 con la velocidad del puerto
            PuertoSerial.BaudRate = Convert.ToInt32(ComboBox2.SelectedItem)
        Catch ex As Exception 'En caso no exista PuertoSerial.BaudRate configurar 9600bps
            MsgBox("No se pudo asignar la velocidad de " & CStr(PuertoSerial.BaudRate) & "bps al puerto " & PuertoSerial.PortName & ". Por defecto 9600bps.")
        End Try
        Try
            PuertoSerial.Open() 'Abrir el puerto
            ' The encoding decides how ReadChar turns incoming bytes into the '$' marker.
            PuertoSerial.Encoding = System.Text.Encoding.Default
            'Iniciar timer
            Timer1.Enabled = True
            Label1.Visible = True

        Catch ex As Exception
            MsgBox("No se pudo abrir el puerto " + PuertoSerial.PortName + " a " & CStr(PuertoSerial.BaudRate) & "bps. Motivo: " & ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        datos.Add(23)
        datos.Add(27)
        datos.Add(28)
        datos.Add(32)
        datos.Add(31)
        datos.Add(29)
        datos.Add(28)
        datos.Add(0)
        datos.Add(50)
        datos.Add(100)
        datos.Add(25)
        datos.Add(21)
        datos.Add(18)
        datos.Add(12)
        datos.Add(11)
        datos.Add(13)
        datos.Add(18)
        datos.Add(26)
        datos.Add(27)
        datos.Add(29)
        datos.Add(23)
        datos.Add(27)
        datos.Add(28)
        datos.Add(32)
        datos.Add(31)
        datos.Add(29)
        datos.Add(32)
        datos.Add(36)
        datos.Add(36)
        datos.Add(39)
        datos.Add(45)
        datos.Add(51)
        datos.Add(48)
        datos.Add(42)
        datos.Add(51)
        datos.Add(53)
        datos.Add(58)
        datos.Add(56)
        datos.Add(57)
        datos.Add(49)
        datos.Add(38)
        datos.Add(32)
        datos.Add(31)
        datos.Add(29)
        datos.Add(28)
        datos.Add(26)
        datos.Add(26)
        datos.Add(29)
        datos.Add(25)

        datos.Add(21)
        datos.Add(18)
        datos.Add(12)
        datos.Add(11)
        datos.Add(13)
        datos.Add(18)
        datos.Add(26)
        datos.Add(27)
        datos.Add(29)
        datos.Add(23)
        datos.Add(27)
        datos.Add(28)
        datos.Add(32)
        datos.Add(31)
        datos.Add(29)
        datos.Add(32)
        datos.Add(36)
        datos.Add(36)
        datos.Add(39)
        datos.Add(45)
        datos.Add(51)
        datos.Add(48)
        datos.Add(42)

        datosSetPoint.Add(0)
        datosSetPoint.Add(0)
        datosSetPoint.Add(0)
        datosSetPoint.Add(50)
        datosSetPoint.Add(50)
        datosSetPoint.Add(50)
        datosSetPoint.Add(100)
        datosSetPoint.Add(100)
        datosSetPoint.Add(100)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        datosSetPoint.Add(52)
        ' One set point for each of the 72 levels above.
        datosSetPoint.AddRange(Enumerable.Repeat(52, 24))


        Dim ancho = (datos.Count - 1) * x_zoom
        ' Button5 is only ever moved right here, never left.
        If (ancho + x) > Button5.Left Then
            Button5.Left = ancho + x
        End If
        grafico.Invalidate()
    End Sub
#End Region

    Private Sub grafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles grafico.Paint
        ' x and y are shared cursors and must be reset on each paint. Button4 reads x after the
        ' last paint.
        x = 20
        y = 20

        If (datos.Count < 1) Then Exit Sub 'Si no se leyó ningún dato, no dibujamos

        'i se convierte en una forma de recorrer la lista
        Dim i As System.Collections.IEnumerator
        i = datos.GetEnumerator()

        Dim max As Integer
        Dim min As Integer
        'valor temporal para obtener el valor minimo
        min = &H10000 ' 65536 valor max de la grafica en formato no escalado
        max = 0 'valor min de la grafica

        'obtenemos los maximos y minimos

        Do While i.MoveNext
            If (i.Current > max) Then
                max = i.Current
            End If
            If (i.Current < min) Then
                min = i.Current
            End If
        Loop


        Dim escalay = 3.0


        Dim g As Graphics = grafico.CreateGraphics()
        g.Clear(Color.White)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' AutoScrollPosition.X is zero or negative, so adding it shifts every line left by the
        ' scrolled distance.
        Dim x1 As Integer = grafico.AutoScrollPosition.X

        If x1 > 0 Then
            'calculando el valor 
            x1 = (x1 / 9)
        End If


        Dim y1 As Integer = 0

        Dim x_scala As Integer
        ' One vertical grid line is drawn for every 10 px of Button5.Left, spaced 100 px apart
        ' from x = 20.
        x_scala = System.Convert.ToInt32((Button5.Left / 10))

        'dibujamos lineas verticales en la grafica
        For j As Integer = 0 To x_scala
            g.DrawLine(Pens.Blue, x + x1, 0, x + x1, 350)
            x += 100
        Next


        'dibujamos lineas horizontales en la grafica
        x_scala = 5
        ' Six horizontal lines are drawn at y = 20, 120, ..., 520.
        For j As Integer = 0 To x_scala
            g.DrawLine(Pens.Blue, 0, y + y1, 600 - x1, y + y1)
            y += 100
        Next

        ' Resetting min to 0 makes both curves plot the raw values with no offset from the scan
        ' above.
        min = 0

        y1 = 20
        x = 20
        y = 0

        Try
            For n As Integer = 0 To datos.Count - 2

                ' Worked example with the default zoom (y_zoom = 4, factor 1): level 0 plots at y
                ' = 320, level 50 at (300 - 150) + 20 = 170, level 100 at 20. Larger values rise
                ' above the top line.
                g.DrawLine(Pens.Brown, x + x1, (System.Convert.ToInt32((((300 - System.Convert.ToInt32((datos.Item(n) - min) * escalay)) * (y_zoom / 4.0))) + y1)), x + x_zoom + x1, (System.Convert.ToInt32((300 - System.Convert.ToInt32((datos.Item(n + 1) - min) * escalay)) * (y_zoom / 4.0))) + y1)
                x += x_zoom
            Next
        Catch ex As Exception

        End Try

        x = 20
        y = 20
        'Impresion del setPoint

        Try
            ' The loop bound comes from datos, so drawing stops at the first index that
            ' datosSetPoint lacks.
            For n As Integer = 0 To datos.Count - 2

                g.DrawLine(Pens.Red, x + x1, (System.Convert.ToInt32((((300 - System.Convert.ToInt32((datosSetPoint.Item(n) - min) * escalay)) * (y_zoom / 4.0))) + y1)), x + x_zoom + x1, (System.Convert.ToInt32((300 - System.Convert.ToInt32((datosSetPoint.Item(n + 1) - min) * escalay)) * (y_zoom / 4.0))) + y1)
                ' The second line, 1 px lower, makes the set-point curve 2 px thick.
                g.DrawLine(Pens.Red, x + x1, 1 + (System.Convert.ToInt32((((300 - System.Convert.ToInt32((datosSetPoint.Item(n) - min) * escalay)) * (y_zoom / 4.0))) + y1)), x + x_zoom + x1, 1 + System.Convert.ToInt32(((300 - System.Convert.ToInt32((datosSetPoint.Item(n + 1) - min) * escalay)) * (y_zoom / 4.0))) + y1)

                x += x_zoom
            Next
        Catch ex As Exception

        End Try

        g.Dispose()
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        x_zoom = TrackBar1.Value   'El valor del trackbar me controla el valor del zoom del eje x
        Dim ancho = (datos.Count) * x_zoom
        ' This places Button5 exactly at count * x_zoom, so the scroll width follows the new zoom
        ' in both directions.
        Button5.Left = ancho
        grafico.Invalidate()

    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll

    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            PuertoSerial.Close()
            Timer1.Enabled = False
            Label1.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''Inicia el control de GUI del tanque
    'probando 
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ModificarNivel(20)


    End Sub


    ''Este metodo permite controlar el nivel del tanque.
    Private Sub ModificarNivel(altura As Integer)

        Dim pos_y_cero As Integer
        Dim total As Integer

        'tanque mas grande
        pos_y_cero = 203
        total = 100
        ' The level is inverted so a low reading gives a large altura. The bottom edge of
        ' PBoxNivelTanque stays at 303 for every input. Example: level 20 gives altura 80, height
        ' 90 and top 213.
        altura = (100 - altura)
        PBoxNivelTanque.Height = ((altura) / 2) + 50
        PBoxNivelTanque.Top = pos_y_cero + total - (altura / 2) - 50

        pos_y_cero = 75
        total = 50

        ' The bottom of PBoxNivelTanque2 stays at 125. Level 100 gives height 50, and level 0
        ' gives height 0. Example: level 20 gives height 10 and top 115.
        PBoxNivelTanque2.Height = (total - (altura / 2))
        PBoxNivelTanque2.Top = pos_y_cero + (altura / 2)


    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ModificarNivel(80)
    End Sub

End Class
