' Writes a digital-output value to a channel on two modules from form inputs. For the first
' module, each click opens a UART handle with an empty name, makes one write and closes the
' handle. The second module is written with a zero handle through WriteDO. btnWrite and Button2
' send the hex values typed in the text boxes, while btnClear and Button1 send 0. Button2 and
' Button1 use WriteDO_MF for the first module. On a failed write, the code from
' ErrHandling.GetLastError is shown as its ErrCode name and in hex.
Imports PACNET

Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        ' CInt throws on empty or non-numeric text, so a bad slot or channel ends the click before
        ' any write.
        Dim slot As Integer = CInt(Me.cmbSlot.Text)
        Dim ch As Integer = CInt(txtChannel.Text)
        ' Base-16 parse: "FF" gives 255 and "1A" gives 26; more than eight hex digits throws an
        ' overflow.
        Dim value As UInt32 = Convert.ToUInt32(txtValue.Text, 16)

        Dim h As IntPtr
        Dim ret As Boolean

        ' The handle lasts for this single write only, so no port stays open between clicks.
        h = UART.Open("")
        ret = PAC_IO.WriteDO(h, slot, ch, value)
        UART.Close(h)
        If ret = False Then
            Dim code As UInt32 = ErrHandling.GetLastError()
            ' If the code matches no ErrCode member, ToString gives its decimal digits, so code 26
            ' shows "26" and then "Error Code: 0x1A".
            MessageBox.Show(CType(code, ErrCode).ToString & vbLf & "Error Code: 0x" & code.ToString("X"))
        End If


        ' These inputs are parsed after the first write, so invalid text here throws after the
        ' first module has already changed.
        slot = CInt(Me.cmbSlot2.Text)
        ch = CInt(txtChannel2.Text)
        value = Convert.ToUInt32(txtValue2.Text, 16)
        ' A literal zero is passed here instead of the UART handle opened above.
        ret = PAC_IO.WriteDO(0, slot, ch, value)
        If ret = False Then
            Dim code As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(code, ErrCode).ToString & vbLf & "Error Code: 0x" & code.ToString("X"))
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim slot As Integer = CInt(Me.cmbSlot.Text)
        Dim ch As Integer = CInt(txtChannel.Text)
        ' Clearing writes 0 to the chosen channel, and txtValue is ignored.
        Dim value As UInt32 = 0

        Dim h As IntPtr
        Dim ret As Boolean

        h = UART.Open("")
        ret = PAC_IO.WriteDO(h, slot, ch, value)
        UART.Close(h)
        If ret = False Then
            Dim code As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(code, ErrCode).ToString & vbLf & "Error Code: 0x" & code.ToString("X"))
        End If

        slot = CInt(Me.cmbSlot2.Text)
        ch = CInt(txtChannel2.Text)
        ' The same zero is written to the second module's channel.
        ret = PAC_IO.WriteDO(0, slot, ch, value)
        If ret = False Then
            Dim code As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(code, ErrCode).ToString & vbLf & "Error Code: 0x" & code.ToString("X"))
        End If

    End Sub

    ''' <summary>
    ''' Same as btnWrite_Click, but the serial module goes through WriteDO_MF. The local-bus
    ''' module still uses WriteDO.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim slot As Integer = CInt(Me.cmbSlot.Text)
        Dim ch As Integer = CInt(txtChannel.Text)
        Dim value As UInt32 = Convert.ToUInt32(txtValue.Text, 16)

        Dim h As IntPtr
        Dim ret As Boolean

        h = UART.Open("")
        ret = PAC_IO.WriteDO_MF(h, slot, ch, value)
        UART.Close(h)
        If ret = False Then
            Dim code As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(code, ErrCode).ToString & vbLf & "Error Code: 0x" & code.ToString("X"))
        End If

        slot = CInt(Me.cmbSlot2.Text)
        ch = CInt(txtChannel2.Text)
        value = Convert.ToUInt32(txtValue2.Text, 16)
        ret = PAC_IO.WriteDO(0, slot, ch, value)
        If ret = False Then
            Dim code As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(code, ErrCode).ToString & vbLf & "Error Code: 0x" & code.ToString("X"))
        End If

    End Sub

    ''' <summary>
    ''' Clear counterpart of Button2: writes 0 through WriteDO_MF first, then through WriteDO with a
    ''' zero handle.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim slot As Integer = CInt(Me.cmbSlot.Text)
        Dim ch As Integer = CInt(txtChannel.Text)
        Dim value As UInt32 = 0

        Dim h As IntPtr
        Dim ret As Boolean

        h = UART.Open("")
        ret = PAC_IO.WriteDO_MF(h, slot, ch, value)
        UART.Close(h)
        If ret = False Then
            Dim code As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(code, ErrCode).ToString & vbLf & "Error Code: 0x" & code.ToString("X"))
        End If

        slot = CInt(Me.cmbSlot2.Text)
        ch = CInt(txtChannel2.Text)
        ret = PAC_IO.WriteDO(0, slot, ch, value)
        If ret = False Then
            Dim code As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(code, ErrCode).ToString & vbLf & "Error Code: 0x" & code.ToString("X"))
        End If
    End Sub
End Class
