''' <summary>
''' Each test builds Form1, shows it, fills both panels and clicks one button, then compares what
''' the device library printed to standard output. ShowForm must run before Click. Click captures
''' the printed lines around the click, then restores standard output and closes the form even if
''' the click throws. Panel 1 drives the serial-port module and panel 2 the local-bus module.
''' </summary>
Public Class Form1Tests

    ' Makes Form1 as the program does, shows it and fills panel 1 (serial module) and panel 2
    ' (local-bus module).
    Private Shared Function ShowForm(ByVal slot As String, ByVal ch As String, ByVal value As String, ByVal slot2 As String, ByVal ch2 As String, ByVal value2 As String) As Form1
        Dim form As New Form1()
        form.Show()
        form.cmbSlot.Text = slot
        form.txtChannel.Text = ch
        form.txtValue.Text = value
        form.cmbSlot2.Text = slot2
        form.txtChannel2.Text = ch2
        form.txtValue2.Text = value2
        Return form
    End Function

    ' Clicks the button and gives the lines that the device library printed, or the exception.
    Private Shared Function Click(ByVal button As Button, Optional ByRef thrown As Exception = Nothing) As String
        Dim out As New IO.StringWriter()
        Dim stdout As IO.TextWriter = Console.Out
        Console.SetOut(out)
        Try
            button.PerformClick()
        Catch ex As Exception
            thrown = ex
        Finally
            ' Restoring in Finally matters: a throwing click would otherwise leave later tests
            ' printing into this writer.
            Console.SetOut(stdout)
            button.FindForm().Close()
        End Try
        ' Carriage returns are stripped so the expected text can use vbLf alone, whatever the
        ' platform newline.
        Return out.ToString().Replace(vbCr, "")
    End Function

    <Fact>
    Public Sub WriteDO_WritesPanel1ToSerialModuleAndPanel2ToLocalBus()
        ' Panel 2 enters 1FF for 8 channels, yet 0xFF is expected, because the library drops bits
        ' above the channel count: 0x1FF And (2^8 - 1) = 0xFF.
        Dim form As Form1 = ShowForm("1", "16", "FF", "2", "8", "1FF")
        Assert.Equal("WriteDO serial port slot 1, 16 channels, outputs on 0xFF" & vbLf &
                     "WriteDO local bus slot 2, 8 channels, outputs on 0xFF" & vbLf, Click(form.btnWrite))
    End Sub

    <Fact>
    Public Sub Clear_WritesZeroToBothModules()
        Dim form As Form1 = ShowForm("3", "16", "FF", "4", "8", "1FF")
        Assert.Equal("WriteDO serial port slot 3, 16 channels, outputs on 0x0" & vbLf &
                     "WriteDO local bus slot 4, 8 channels, outputs on 0x0" & vbLf, Click(form.btnClear))
    End Sub

    <Fact>
    Public Sub WriteDO_MF_WritesSerialModuleThroughWriteDO_MF()
        Dim form As Form1 = ShowForm("1", "16", "A5", "2", "8", "3C")
        Assert.Equal("WriteDO_MF serial port slot 1, 16 channels, outputs on 0xA5" & vbLf &
                     "WriteDO local bus slot 2, 8 channels, outputs on 0x3C" & vbLf, Click(form.Button2))
    End Sub

    <Fact>
    Public Sub Clear_MF_ClearsSerialModuleThroughWriteDO_MF()
        Dim form As Form1 = ShowForm("5", "32", "FF", "6", "16", "FF")
        Assert.Equal("WriteDO_MF serial port slot 5, 32 channels, outputs on 0x0" & vbLf &
                     "WriteDO local bus slot 6, 16 channels, outputs on 0x0" & vbLf, Click(form.Button1))
    End Sub

    <Fact>
    Public Sub BadInput_ThrowsBeforeTheWritesItStops()
        Dim thrown As Exception = Nothing
        ' The empty panel-1 value must throw before either write, so nothing is printed.
        Dim output As String = Click(ShowForm("1", "16", "", "2", "8", "FF").btnWrite, thrown)
        Assert.NotNull(thrown)
        Assert.Equal("", output)

        thrown = Nothing
        ' Only panel 2 is bad here, so the serial write is expected to print before the throw.
        output = Click(ShowForm("1", "16", "FF", "2", "8", "XYZ").btnWrite, thrown)
        Assert.NotNull(thrown)
        Assert.Equal("WriteDO serial port slot 1, 16 channels, outputs on 0xFF" & vbLf, output)
    End Sub

    <Fact>
    Public Sub Start_ShowsTheInstructionsFromForm1Resx()
        Dim form As New Form1()
        form.Show()
        ' Find with True also searches nested controls; (0) fails with an index error if no
        ' control has that name.
        Dim text As String = form.Controls.Find("textBox2", True)(0).Text
        form.Close()
        Assert.StartsWith("Left: the module on the serial port.", text)
    End Sub
End Class
