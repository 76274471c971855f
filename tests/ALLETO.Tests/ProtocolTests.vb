' The protocol rules of the modules, on replies framed as PROTOCOL.md describes. The program is
' offline meanwhile, so nothing else reads or writes the buffers.
<Collection("Program")>
Public Class ProtocolTests

    Public Sub New(ByVal program As ProgramFixture)
        program.Disconnect()
    End Sub

    ''' <summary>Puts a reply into inpacket as the board frames it: u16 length, body, CR LF.</summary>
    Private Shared Sub Reply(ByVal body As Byte())
        ' The frame length counts the two length bytes and the CR LF as well as the body: a 2-byte
        ' body gives 6, with CR at index 4 and LF at 5.
        Dim length = body.Length + 4
        ' Clearing first leaves no bytes of an earlier, longer reply lying past the new frame's
        ' end.
        Array.Clear(inpacket, 0, inpacket.Length)
        BitConverter.GetBytes(CUShort(length)).CopyTo(inpacket, 0)
        body.CopyTo(inpacket, 2)
        inpacket(length - 2) = 13
        inpacket(length - 1) = 10
        sizeofpacket = CUShort(length)
        ' lastindex marks the next unread byte, and 2 is the first body byte.
        lastindex = 2
    End Sub

    ''' <summary>
    ''' Builds one 20-byte object record in BitConverter's byte order: index and status take two
    ''' bytes each, then the int value, value, setpoint and limit count take four bytes each.
    ''' </summary>
    Private Shared Function ObjRec(ByVal index As UShort, ByVal status As UShort, ByVal intValue As Integer, ByVal value As Single, ByVal setpoint As Single, ByVal limitCount As Integer) As Byte()
        Return BitConverter.GetBytes(index).Concat(BitConverter.GetBytes(status)).Concat(BitConverter.GetBytes(intValue)) _
            .Concat(BitConverter.GetBytes(value)).Concat(BitConverter.GetBytes(setpoint)).Concat(BitConverter.GetBytes(limitCount)).ToArray()
    End Function

    <Fact>
    Public Sub ObjectCountReplyGivesItsLengthAndTagWidth()
        Reply(New Byte() {&H21, 102})
        Assert.Equal(6US, GetUint16(0))
        DecodeTagAndValue(2)
        Assert.Equal(1US, tagvalue)
        Assert.Equal(3US, lastindex)
    End Sub

    <Fact>
    Public Sub ObjectRecordsFillTheirIndexAndTheLoopAlwaysEnds()
        ' Two 20-byte records and three stray bytes make a 43-byte body, so the frame is 47 bytes
        ' long.
        Reply(ObjRec(88, &H210, 3, 3.5F, 41.25F, 0).Concat(ObjRec(52, 1, 0, 312.5F, 0, 4)).Concat(New Byte() {9, 9, 9}).ToArray())
        ParseObject()
        ParseObject()
        Assert.Equal(&H210US, obj(88).status)
        Assert.True(obj(88).BoolValue)
        Assert.Equal(41.25F, obj(88).setpoint)
        Assert.Equal(312.5F, obj(52).SingleValue)
        Assert.False(obj(52).BoolValue)
        Assert.Equal(4, obj(52).Limit_cnt)
        Assert.Equal(52US, objindex)
        ' After two records the read position is 2 + 2 × 20 = 42.
        Assert.Equal(42US, lastindex)
        ' The third call meets only the three stray bytes and the CR LF, and it must still bring
        ' lastindex to the frame's end rather than stop short of it or run past it.
        ParseObject()
        Assert.Equal(sizeofpacket, lastindex)
    End Sub

    <Fact>
    Public Sub CommandQueueIsFirstInFirstOutAcrossItsEnd()
        ' Equal head and tail mean an empty queue, and starting them near the end makes the three
        ' entries wrap past it.
        head = 1022
        tail = 1022
        PushComd("RA", "RA 0 101" & vbCr)
        PushComd("WP", "WP  29 6")
        PushComd("RP", "RP")
        Assert.True(PopComd())
        Assert.Equal("RA 0 101", SetPropertyComd)
        Assert.True(PopComd())
        ' For the WP entry the test checks the command code and the parsed index 29 rather than
        ' the text.
        Assert.Equal("WP", NextComd)
        Assert.Equal(29US, ParameterIndex)
        Assert.True(PopComd())
        Assert.Equal("RP", SetPropertyComd)
        Assert.False(PopComd())
    End Sub

    <Fact>
    Public Sub ParameterWritesSendSixteenBitsAndRepliesStoreThem()
        head = 0
        tail = 0
        ' -7 goes out as its unsigned 16-bit word, 65536 − 7 = 65529.
        ChangeParameterValue(26, -7)
        Assert.True(PopComd())
        Assert.Equal("WP 26 65529", SetPropertyComd)
        ' The reply body is index 26, then the word 0xFFF9 with its low byte first;
        ' UpdateParameterValue stores it and GetFloatParameter reads it back signed.
        Reply(New Byte() {26, 0, &HF9, &HFF})
        UpdateParameterValue(ParameterIndex)
        Assert.Equal(65529US, eepromparameters(26))
        Assert.Equal(-7.0F, GetFloatParameter(26, 1))

        ' 212 words with the values 0, 3, 6 and so on, so word 211 is 633.
        Reply(Enumerable.Range(0, 212).SelectMany(Function(i) BitConverter.GetBytes(CUShort(i * 3))).ToArray())
        UpdateParameters()
        Assert.Equal(213US, sizeofparameters)
        Assert.Equal(633US, eepromparameters(211))
    End Sub
End Class
