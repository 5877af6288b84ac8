Imports QSFP_Host

''' <summary>
''' Plugs a module image of the test's own into the stand-in adapter and starts Form1 on it.
''' </summary>
Module Rig
    ''' <summary>
    ''' A blank 640-byte image (lower page, then upper pages 00 to 03) of a module with every option.
    ''' </summary>
    Function NewImage() As Byte()
        Dim image(639) As Byte
        image(194) = &HF
        image(195) = &HFE
        image(221) = &H4
        Return image
    End Function

    ''' <summary>
    ''' Shows Form1 with the image plugged in (Nothing: no module) and clicks Initialize.
    ''' </summary>
    Function Start(ByVal image() As Byte) As Form1
        Dim path As String = Nothing
        If image IsNot Nothing Then
            path = IO.Path.GetTempFileName()
            IO.File.WriteAllBytes(path, image)
        End If
        Environment.SetEnvironmentVariable("QSFP_MODULE_IMAGE", path)
        Dim f As New Form1()
        f.Show()
        f.InitComm.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Runs the form's message loop long enough for UpdateT to tick.
    ''' </summary>
    Sub Tick()
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < 700
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' One module byte as the program reads it through its link.
    ''' </summary>
    Function ModuleByte(ByVal f As Form1, ByVal page As Integer, ByVal address As Integer) As Byte
        Assert.True(f.ReadModule(page, address, 1))
        Return ReadData(address)
    End Function
End Module
