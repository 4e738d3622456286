' Form1 as the program opens it, under Xvfb. The serial test needs the tank controller's stand-in
' (stubs/controller/controller.sh), which the README's test command starts around the runner.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new Form1Tests for each test, so every test starts with a fresh form and
    ''' empty series, and Dispose frees it afterwards.
    ''' </summary>
    Private ReadOnly form As New Form1

    Public Sub New()
        ' Showing the form raises its Load event and creates its controls, as when the program
        ' opens it.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub StartListsThePortsAndChoosesSpeed9600()
        Assert.Equal(SerialPort.GetPortNames(), form.ComboBox1.DataSource)
        Assert.Equal("9600", form.ComboBox2.SelectedItem)
    End Sub

    <Fact>
    Public Sub LimpiarEmptiesBothSeries()
        form.datos.AddRange({20, 35})
        form.datosSetPoint.AddRange({50, 60})
        form.LIMPIAR.PerformClick()
        Assert.Empty(form.datos)
        Assert.Empty(form.datosSetPoint)
    End Sub

    <Fact>
    Public Sub GuardarAExcelAppendsEachSaveBelowTheLast()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        ' A copy in a random folder lets each run write its own workbook and leaves the template
        ' untouched.
        File.Copy("vbexcel.xls", Path.Combine(folder, "vbexcel.xls"))
        Dim startFolder As String = Environment.CurrentDirectory
        ' The workbook is named without a folder, so the current directory points at the copy;
        ' Finally restores it even if a click throws.
        Environment.CurrentDirectory = folder
        form.datos.AddRange({20, 35, 50})
        Try
            form.Button3.PerformClick()
            form.Button3.PerformClick()
        Finally
            Environment.CurrentDirectory = startFolder
        End Try

        Dim sheet As NPOI.SS.UserModel.ISheet
        Using stream As FileStream = File.OpenRead(Path.Combine(folder, "vbexcel.xls"))
            sheet = New HSSFWorkbook(stream).GetSheet("REGISTRO")
        End Using
        ' Two saves of three samples each must leave 6 in row 0, column 5.
        Assert.Equal(6, sheet.GetRow(0).GetCell(5).NumericCellValue)
        ' The first save fills rows 1 to 3, so the second starts at 1 + 3 = 4.
        For Each first As Integer In {1, 4}
            Assert.True(Date.TryParse(sheet.GetRow(first).GetCell(0).StringCellValue, Nothing))
            Assert.Equal({20.0, 35.0, 50.0}, {0, 1, 2}.Select(Function(i) sheet.GetRow(first + i).GetCell(1).NumericCellValue))
        Next
    End Sub

    <Fact>
    Public Sub XZoomPlacesTheScrollEndAtSamplesTimesZoom()
        form.datos.AddRange({20, 35, 50, 70, 60})
        form.TrackBar1.Value = 3
        ' Setting Value alone raises no Scroll event, so the protected OnScroll is called to run
        ' the form's Scroll handler.
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.TrackBar1, {EventArgs.Empty})
        ' 5 samples at zoom 3 give 5 × 3 = 15.
        Assert.Equal(15, form.Button5.Left)
    End Sub

    <Fact>
    Public Sub FramesFromTheControllerReachTheSeriesTheBoxesAndTheTank()
        form.ComboBox1.SelectedItem = Environment.GetEnvironmentVariable("CONTROLLER_PORT")
        form.Button2.PerformClick()
        Assert.True(form.Label1.Visible)

        Using controller As New FileStream(Environment.GetEnvironmentVariable("CONTROLLER_END"), FileMode.Open, FileAccess.Write)
            ' Two 4-byte frames: the third byte of each goes to datos and the fourth to
            ' datosSetPoint.
            controller.Write({AscW("x"c), AscW("$"c), 35, 50, AscW("z"c), AscW("$"c), 20, 0}, 0, 8)
        End Using
        Dim deadline As Date = Date.Now.AddSeconds(5)
        ' DoEvents lets the form handle the frames on this thread, and the deadline stops the wait
        ' after 5 seconds.
        While form.datos.Count < 2 AndAlso Date.Now < deadline
            Application.DoEvents()
        End While

        Assert.Equal({35, 20}, form.datos)
        Assert.Equal({50, 0}, form.datosSetPoint)
        Assert.Equal("20", form.txt_nivel.Text)
        Assert.Equal("0", form.txt_point.Text)
        Assert.Equal(0, form.TrackBar2.Value)
        Assert.Equal(10, form.PBoxNivelTanque2.Height)
        ' Top 115 plus height 10 puts the bottom edge at 125.
        Assert.Equal(115, form.PBoxNivelTanque2.Top)

        form.Button6.PerformClick()
        Assert.False(form.PuertoSerial.IsOpen)
        Assert.False(form.Timer1.Enabled)
    End Sub

End Class
