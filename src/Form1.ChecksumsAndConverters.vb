' Computes two 16-bit checksums and keeps paired decimal and hex text boxes in sync. Both checksum
' functions start from 0 and pass every field to srdoCrcCalc one byte at a time, low byte first,
' in a fixed field order; each call takes the running value and returns the next one.
' calcolaCRC_Application reads the analog-input boxes, checks every value against its target type,
' and then either shows the checksum or blanks the result box. The TextChanged handlers convert
' one box of a pair into the other. They write only when the destination box lacks focus, which
' stops the two boxes from updating each other in a loop. After syncing, the SRDO1 field handlers
' call calcolaCRC_SRDOx for SRDO1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Calcolo CheckSum standard Safety SRDOx Communication Parameter
    ''' </summary>
    Private Function calcCRC_SafetyCommunicationParam(ByVal SRDOxInformationDirection As Byte,
                                                      ByVal SRDOx_RefreshTimeSCT As UInt16,     'WORD
                                                      ByVal SRDOx_SRVT As Byte,
                                                      ByVal SRDOx_COBID1 As UInt32,      'DWORD     
                                                      ByVal SRDOx_COBID2 As UInt32,
                                                      ByVal SRDOx_MappingParameterHighestSubindex As Byte,
                                                      ByVal SRDOx_MappingParameterSubindex01 As Byte,
                                                      ByVal SRDOx_Obj1PlainData As UInt32, ByVal SRDOx_MappingParameterSubindex02 As Byte, ByVal SRDOx_Obj1InvertedData As UInt32,
                                                      ByVal SRDOx_MappingParameterSubindex03 As Byte, ByVal SRDOx_Obj2PlainData As UInt32, ByVal SRDOx_MappingParameterSubindex04 As Byte, ByVal SRDOx_Obj2InvertedData As UInt32) As UInt16

        ' The result depends on both the byte values and their order, because each srdoCrcCalc
        ' call folds one byte into the running value. Moving, adding or swapping a step gives a
        ' different checksum, and it will no longer match a checksum computed elsewhere with the
        ' same sequence.
        Dim CRC_SRDOx As UInt16 = 0
        Dim b As Byte = 0


        ' This first byte is the information direction on its own. Masking a Byte with &HFF leaves
        ' it unchanged.
        b = SRDOxInformationDirection And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)


        ' Multi-byte fields go in low byte first. A RefreshTimeSCT of 1000 (0x03E8) is fed as E8,
        ' then 03.
        b = SRDOx_RefreshTimeSCT And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_RefreshTimeSCT >> 8) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)


        ' SRVT is a single byte.
        b = SRDOx_SRVT And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        'SRDOx_COBID1
        b = SRDOx_COBID1 And &HFF
        ' A 32-bit COB-ID takes four steps, from low byte to high. For example, 0x00000181 is fed
        ' as 81, 01, 00, 00.
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_COBID1 >> 8) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_COBID1 >> 16) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_COBID1 >> 24) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        'SRDOx_COBID2
        b = SRDOx_COBID2 And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_COBID2 >> 8) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_COBID2 >> 16) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_COBID2 >> 24) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        'SRDOx_MappingParameterHighestSubindex
        b = SRDOx_MappingParameterHighestSubindex
        ' The highest subindex and each mapping subindex are already Byte values, so they go in
        ' without a mask.
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = SRDOx_MappingParameterSubindex01
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        ' Each mapped object gives its mapping subindex byte, then its four data bytes. The
        ' sequence is subindex01, plain data 1, subindex02, inverted data 1, subindex03, plain
        ' data 2, subindex04, inverted data 2.
        b = SRDOx_Obj1PlainData And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj1PlainData >> 8) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj1PlainData >> 16) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj1PlainData >> 24) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = SRDOx_MappingParameterSubindex02
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        'SRDOx_Obj1InvertedData
        b = SRDOx_Obj1InvertedData And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj1InvertedData >> 8) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj1InvertedData >> 16) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj1InvertedData >> 24) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = SRDOx_MappingParameterSubindex03
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        'SRDOx_Obj2PlainData
        b = SRDOx_Obj2PlainData And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj2PlainData >> 8) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj2PlainData >> 16) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj2PlainData >> 24) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = SRDOx_MappingParameterSubindex04
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        'SRDOx_Obj2InvertedData
        b = SRDOx_Obj2InvertedData And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj2InvertedData >> 8) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj2InvertedData >> 16) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        b = (SRDOx_Obj2InvertedData >> 24) And &HFF
        CRC_SRDOx = srdoCrcCalc(CRC_SRDOx, b)

        ' The checksum covers 33 bytes in all: 1 + 2 + 1 + 4 + 4 + 1, followed by four groups of 1
        ' + 4.
        Return CRC_SRDOx
    End Function


    ''' <summary>
    ''' Reads the analog-input parameter boxes and parses each one into the type that
    ''' calcCRC_SafetyApplicationParam expects. If any value is missing or invalid, txtCRC_APP_dec
    ''' is cleared instead of showing a checksum from partial data.
    ''' </summary>
    Private Sub calcolaCRC_Application()

        Dim AI_ADC_sample_rate As UInt32
        Dim AI_ADC_sample_rate_string As String = String.Empty

        Dim AI_input_scaling_1_PV_float_IEEE754_string As String = String.Empty
        Dim AI_input_scaling_1_PV_float_IEEE754 As UInt32

        Dim AI_input_scaling_2_PV_float_IEEE754_string As String = String.Empty
        Dim AI_input_scaling_2_PV_float_IEEE754 As UInt32

        Dim AI_input_offset_float_IEEE754_string As String = String.Empty
        Dim AI_input_offset_float_IEEE754 As UInt32

        Dim AI_physical_unit_PV_string As String = String.Empty
        Dim AI_physical_unit_PV As UInt32

        Dim AI_decimal_digits_PV_string As String = String.Empty
        Dim AI_decimal_digits_PV As Byte

        Dim AI_filter_type_string As String = String.Empty
        Dim AI_filter_type As Byte

        Dim AI_filter_constant_string As String = String.Empty
        Dim AI_filter_constant As UInt16

        'int32
        Dim AI_input_scaling_1_PV_int32_string As String = String.Empty
        Dim AI_input_scaling_1_PV_int32 As Int32

        Dim AI_input_scaling_2_PV_int32_string As String = String.Empty
        Dim AI_input_scaling_2_PV_int32 As Int32

        Dim AI_input_offset_int32_string As String = String.Empty
        Dim AI_input_offset_int32 As Int32

        ' Any failing step below sets this flag, and nothing clears it again. One bad field is
        ' therefore enough to suppress the result.
        Dim input_field_error As Boolean = False
        Dim crc16 As UInt16 = 0

        Dim parameterIsLoaded As Boolean

        Try

            AI_ADC_sample_rate_string = AI_ADC_sample_rate_dec.Text

            ' Each hex box is parsed in base 16 and then stored as a decimal string, so "3F800000"
            ' becomes "1065353216"; the TryParse calls below read it back. If a conversion throws,
            ' the remaining assignments in this block are skipped and their strings stay empty, so
            ' their TryParse calls fail as well.
            AI_input_scaling_1_PV_float_IEEE754_string = Convert.ToUInt32(AI_input_scaling_1_PV_float_hex.Text, 16)
            AI_input_scaling_2_PV_float_IEEE754_string = Convert.ToUInt32(AI_input_scaling_2_PV_float_hex.Text, 16)
            AI_input_offset_float_IEEE754_string = Convert.ToUInt32(AI_input_offset_float_hex.Text, 16)

            AI_physical_unit_PV_string = AI_physical_unit_PV_dec.Text
            AI_decimal_digits_PV_string = AI_decimal_digits_PV_dec.Text
            AI_filter_type_string = AI_filter_type_dec.Text
            AI_filter_constant_string = AI_filter_constant_dec.Text

            AI_input_scaling_1_PV_int32_string = AI_input_scaling_1_PV_int32_dec.Text
            AI_input_scaling_2_PV_int32_string = AI_input_scaling_2_PV_int32_dec.Text
            AI_input_offset_int32_string = AI_input_offset_int32_dec.Text


        Catch ex As Exception
            ' A throw here only marks the error; the TryParse checks below still run on whatever
            ' strings were read.
            input_field_error = True
        End Try


        ' Each TryParse enforces the range of its target type. The two Byte fields accept 0 to 255
        ' and the filter constant accepts 0 to 65535. A value out of range, or text that is not a
        ' number, sets the error flag.
        If (Not UInt32.TryParse(AI_ADC_sample_rate_string, AI_ADC_sample_rate)) Then
            input_field_error = True
        End If

        If (Not UInt32.TryParse(AI_input_scaling_1_PV_float_IEEE754_string, AI_input_scaling_1_PV_float_IEEE754)) Then
            input_field_error = True
        End If
        If (Not UInt32.TryParse(AI_input_scaling_2_PV_float_IEEE754_string, AI_input_scaling_2_PV_float_IEEE754)) Then
            input_field_error = True
        End If
        If (Not UInt32.TryParse(AI_input_offset_float_IEEE754_string, AI_input_offset_float_IEEE754)) Then
            input_field_error = True
        End If
        If (Not UInt32.TryParse(AI_physical_unit_PV_string, AI_physical_unit_PV)) Then
            input_field_error = True
        End If
        If (Not Byte.TryParse(AI_decimal_digits_PV_string, AI_decimal_digits_PV)) Then
            input_field_error = True
        End If
        If (Not Byte.TryParse(AI_filter_type_string, AI_filter_type)) Then
            input_field_error = True
        End If
        If (Not UInt16.TryParse(AI_filter_constant_string, AI_filter_constant)) Then
            input_field_error = True
        End If

        'int32
        If (Not Int32.TryParse(AI_input_scaling_1_PV_int32_string, AI_input_scaling_1_PV_int32)) Then
            input_field_error = True
        End If
        If (Not Int32.TryParse(AI_input_scaling_2_PV_int32_string, AI_input_scaling_2_PV_int32)) Then
            input_field_error = True
        End If
        If (Not Int32.TryParse(AI_input_offset_int32_string, AI_input_offset_int32)) Then
            input_field_error = True
        End If

        If input_field_error = True Then
            parameterIsLoaded = False
        Else
            ' The arguments are listed in the same order in which the checksum function feeds
            ' them.
            crc16 = calcCRC_SafetyApplicationParam(AI_ADC_sample_rate,
                                                        AI_input_scaling_1_PV_float_IEEE754,
                                                        AI_input_scaling_2_PV_float_IEEE754,
                                                        AI_input_offset_float_IEEE754,
                                                        AI_physical_unit_PV, AI_decimal_digits_PV, AI_filter_type,
                                                        AI_filter_constant,
                                                        AI_input_scaling_1_PV_int32,
                                                        AI_input_scaling_2_PV_int32,
                                                        AI_input_offset_int32)

            parameterIsLoaded = True
        End If
        '****************************************CHECKSUM APPLICATION PARAMETER*******************************************

        If (parameterIsLoaded = True) Then
            ' crc16 is written as decimal text. A checksum of 0x1234 shows as "4660".
            txtCRC_APP_dec.Text = crc16
        Else
            ' On any input error the box is emptied, so it never keeps a checksum from earlier
            ' values.
            txtCRC_APP_dec.Text = String.Empty
        End If


    End Sub

    ''' <summary>
    ''' Calcolo CheckSum Algorithm Safety Application Parameter
    ''' </summary>
    Private Function calcCRC_SafetyApplicationParam(ByVal AI_ADC_sample_rate As UInt32,
                                                    ByVal AI_input_scaling_1_PV_float_IEEE754 As UInt32,
                                                    ByVal AI_input_scaling_2_PV_float_IEEE754 As UInt32,
                                                    ByVal AI_input_offset_float_IEEE754 As UInt32,
                                                    ByVal AI_physical_unit_PV As UInt32,
                                                    ByVal AI_decimal_digits_PV As Byte,
                                                    ByVal AI_filter_type As Byte,
                                                    ByVal AI_filter_constant As UInt16,
                                                    ByVal AI_input_scaling_1_PV_int32 As Int32,
                                                    ByVal AI_input_scaling_2_PV_int32 As Int32,
                                                    ByVal AI_input_offset_int32 As Int32) As UInt16

        ' Uses the same seed and the same byte-by-byte srdoCrcCalc chain as the communication
        ' checksum, over 36 bytes: five 4-byte fields, two single bytes, one 2-byte field and
        ' three more 4-byte fields.
        Dim CRC As UInt16 = 0
        Dim b As Byte = 0

        ' The sample rate is fed as four bytes, low byte first. A rate of 1000 (0x000003E8) gives
        ' E8, 03, 00, 00.
        b = AI_ADC_sample_rate And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_ADC_sample_rate >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_ADC_sample_rate >> 16) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_ADC_sample_rate >> 24) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        'AI_input_scaling_1_PV_float_IEEE754
        b = AI_input_scaling_1_PV_float_IEEE754 And &HFF
        ' Float fields arrive as raw IEEE 754 bit patterns, taken from their hex boxes, so their
        ' bits are checksummed rather than their numeric values. A scaling of 1.0 (0x3F800000) is
        ' fed as 00, 00, 80, 3F.
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_1_PV_float_IEEE754 >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_1_PV_float_IEEE754 >> 16) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_1_PV_float_IEEE754 >> 24) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        'AI_input_scaling_2_PV_float_IEEE754
        b = AI_input_scaling_2_PV_float_IEEE754 And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_2_PV_float_IEEE754 >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_2_PV_float_IEEE754 >> 16) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_2_PV_float_IEEE754 >> 24) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        'AI_input_offset_float_IEEE754
        b = AI_input_offset_float_IEEE754 And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_offset_float_IEEE754 >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_offset_float_IEEE754 >> 16) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_offset_float_IEEE754 >> 24) And &HFF
        CRC = srdoCrcCalc(CRC, b)


        'AI_physical_unit_PV
        b = AI_physical_unit_PV And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_physical_unit_PV >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_physical_unit_PV >> 16) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_physical_unit_PV >> 24) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        ' Decimal digits and filter type contribute one byte each.
        b = AI_decimal_digits_PV And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = AI_filter_type And &HFF
        CRC = srdoCrcCalc(CRC, b)

        'AI_filter_constant
        b = AI_filter_constant And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_filter_constant >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        'AI_input_scaling_1_PV_int32
        b = AI_input_scaling_1_PV_int32 And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_1_PV_int32 >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_1_PV_int32 >> 16) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_1_PV_int32 >> 24) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        'AI_input_scaling_2_PV_int32
        b = AI_input_scaling_2_PV_int32 And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_2_PV_int32 >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_2_PV_int32 >> 16) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_scaling_2_PV_int32 >> 24) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        'AI_input_offset_int32
        b = AI_input_offset_int32 And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_offset_int32 >> 8) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_offset_int32 >> 16) And &HFF
        CRC = srdoCrcCalc(CRC, b)

        b = (AI_input_offset_int32 >> 24) And &HFF
        CRC = srdoCrcCalc(CRC, b)


        Return CRC
    End Function

    ''' <summary>
    ''' length is the field width in bits: 8, 16 or 32. Any other value leaves the hex box
    ''' untouched. signed reads a 32-bit entry as int32, so "-2" gives "FFFFFFFE".
    ''' </summary>
    Private Sub txt_TextChanged_dec_to_hex(ByRef srcTextBox As TextBox, ByRef dstTextBox As TextBox, length As Integer, Optional signed As Boolean = False)

        ' The focus guard stops the two boxes from updating each other in a loop. When the user
        ' types in the hex box, the hex handler writes to this decimal box, whose TextChanged
        ' calls this method. The hex box is focused at that moment, so nothing is written back.
        If Not dstTextBox.Focused Then
            ' A lone minus sign in a signed box is a value being typed: it blanks the partner
            ' like an empty entry instead of being cleared.
            If Not String.IsNullOrEmpty(srcTextBox.Text) AndAlso Not (signed AndAlso srcTextBox.Text = "-") Then
                Try
                    Select Case length
                        Case 8
                            ' Hex() returns uppercase digits without leading zeros, so the result
                            ' is padded to the full width of the field. At 8 bits, 10 becomes
                            ' "0A"; at 16 bits, 1000 becomes "03E8". A value out of range, such as
                            ' "300" for a byte, makes the conversion throw.
                            dstTextBox.Text = Hex(CByte(srcTextBox.Text)).PadLeft(2, "0")
                        Case 16
                            dstTextBox.Text = Hex(CUShort(srcTextBox.Text)).PadLeft(4, "0")
                        Case 32
                            If signed Then
                                dstTextBox.Text = Hex(CInt(srcTextBox.Text)).PadLeft(8, "0")
                            Else
                                ' At unsigned 32-bit width a negative entry such as "-1" throws,
                                ' and the source box is cleared.
                                dstTextBox.Text = Hex(CUInt(srcTextBox.Text)).PadLeft(8, "0")
                            End If

                    End Select

                Catch ex As Exception
                    ' Clearing the source raises its TextChanged again with empty text. That pass
                    ' takes the else branch and blanks the destination, so both boxes end up
                    ' empty.
                    srcTextBox.Text = ""
                End Try
            Else
                dstTextBox.Text = ""
            End If
        End If
    End Sub


    Private Sub txt_TextChanged_decFloat_to_hex(ByRef srcTextBox As TextBox, ByRef dstTextBox As TextBox, length As Integer)

        If Not dstTextBox.Focused Then
            ' As in the signed integer boxes, a lone minus sign blanks the partner and stays.
            If Not String.IsNullOrEmpty(srcTextBox.Text) AndAlso srcTextBox.Text <> "-" Then
                Try
                    ' The Single is turned into its four bytes, and those bytes are read back as a
                    ' UInt32 on the same machine, so the hex shows the float's bit pattern.
                    ' Entering 1 gives "3F800000" and -2 gives "C0000000". The padding width is
                    ' length / 4 hex digits, which is 8 for 32 bits.
                    dstTextBox.Text = Hex(BitConverter.ToUInt32(BitConverter.GetBytes(CType(srcTextBox.Text, Single)), 0)).PadLeft(length / 4, "0")
                Catch ex As Exception
                    srcTextBox.Text = ""
                End Try
            Else
                dstTextBox.Text = ""
            End If
        End If
    End Sub


    ''' <summary>
    ''' Conversione automatica da esadecimale a decimale
    ''' </summary>
    Private Sub txt_TextChanged_hex_to_dec(ByRef srcTextBox As TextBox, ByRef dstTextBox As TextBox)
        ' The same focus guard applies here in the hex-to-decimal direction.
        If Not dstTextBox.Focused Then
            If Not String.IsNullOrEmpty(srcTextBox.Text) Then
                Try
                    ' The hex text is parsed in base 16 and written back as decimal, so "3E8"
                    ' becomes "1000". Up to eight hex digits are accepted, whatever the width of
                    ' the field. Non-hex text, or a value over FFFFFFFF, throws and clears the
                    ' source box.
                    dstTextBox.Text = Convert.ToUInt32(srcTextBox.Text, 16)
                Catch ex As Exception
                    srcTextBox.Text = ""
                End Try
            Else
                dstTextBox.Text = ""
            End If
        End If
    End Sub

    Private Sub txt_TextChanged_hex_to_decFloat(ByRef srcTextBox As TextBox, ByRef dstTextBox As TextBox)
        If Not dstTextBox.Focused Then
            If Not String.IsNullOrEmpty(srcTextBox.Text) Then
                Try
                    ' This is the reverse of the float reinterpretation: the hex is parsed as
                    ' UInt32, and its bytes are read back as a Single. "3F800000" shows as "1" and
                    ' "C0000000" as "-2".
                    dstTextBox.Text = BitConverter.ToSingle(BitConverter.GetBytes(Convert.ToUInt32(srcTextBox.Text, 16)), 0).ToString()
                Catch ex As Exception
                    srcTextBox.Text = ""
                End Try
            Else
                dstTextBox.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Conversione automatica da esadecimale a decimale
    ''' </summary>
    Private Sub txt_TextChanged_hex_to_signed_dec(ByRef srcTextBox As TextBox, ByRef dstTextBox As TextBox)
        If Not dstTextBox.Focused Then
            If Not String.IsNullOrEmpty(srcTextBox.Text) Then
                Try
                    ' Convert.ToInt32 in base 16 reads an eight-digit value whose top bit is set
                    ' as a negative number. "FFFFFFFE" gives "-2" and "7FFFFFFF" gives
                    ' "2147483647".
                    dstTextBox.Text = Convert.ToInt32(srcTextBox.Text, 16)
                Catch ex As Exception
                    srcTextBox.Text = ""
                End Try
            Else
                dstTextBox.Text = ""
            End If
        End If
    End Sub

    Private Sub txtCRC_SRDO1_dec_TextChanged(sender As Object, e As EventArgs) Handles txtCRC_SRDO1_dec.TextChanged
        ' The SRDO1 checksum boxes are synced at 16-bit width, and no checksum is recomputed from
        ' them.
        txt_TextChanged_dec_to_hex(txtCRC_SRDO1_dec, txtCRC_SRDO1_hex, 16)
    End Sub

    Private Sub txtCRC_SRDO1_hex_TextChanged(sender As Object, e As EventArgs) Handles txtCRC_SRDO1_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtCRC_SRDO1_hex, txtCRC_SRDO1_dec)
    End Sub

    Private Sub txtSRDO1InformationDirection_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1InformationDirection_dec.TextChanged
        ' Each field handler first syncs the partner box, then calls calcolaCRC_SRDOx for SRDO1.
        ' The partner therefore already holds the new value when the recomputation runs.
        txt_TextChanged_dec_to_hex(txtSRDO1InformationDirection_dec, txtSRDO1InformationDirection_hex, 8)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1RefreshTimeSCT_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1RefreshTimeSCT_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO1RefreshTimeSCT_dec, txtSRDO1RefreshTimeSCT_hex, 16)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1SRVT_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1SRVT_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO1SRVT_dec, txtSRDO1SRVT_hex, 8)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1COBID1_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1COBID1_dec.TextChanged
        ' The COB-ID boxes use 32-bit unsigned width, so negative entries are cleared.
        txt_TextChanged_dec_to_hex(txtSRDO1COBID1_dec, txtSRDO1COBID1_hex, 32)

        calcolaCRC_SRDOx(SRDOx.SRDO1)

    End Sub

    Private Sub txtSRDO1COBID2_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1COBID2_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO1COBID2_dec, txtSRDO1COBID2_hex, 32)

        calcolaCRC_SRDOx(SRDOx.SRDO1)

    End Sub

    Private Sub txtSRDO1HighestSubIndex_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1HighestSubIndex_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO1HighestSubIndex_dec, txtSRDO1HighestSubIndex_hex, 8)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub


    Private Sub txtSRDO1obj1PlainData_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1obj1PlainData_dec.TextChanged
        ' The mapped object data boxes are synced at unsigned 32-bit width, so values up to
        ' 4294967295 are kept.
        txt_TextChanged_dec_to_hex(txtSRDO1obj1PlainData_dec, txtSRDO1obj1PlainData_hex, 32)

        calcolaCRC_SRDOx(SRDOx.SRDO1)

    End Sub

    Private Sub txtSRDO1obj1InvertedData_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1obj1InvertedData_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO1obj1InvertedData_dec, txtSRDO1obj1InvertedData_hex, 32)

        calcolaCRC_SRDOx(SRDOx.SRDO1)

    End Sub

    Private Sub txtSRDO1obj2PlainData_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1obj2PlainData_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO1obj2PlainData_dec, txtSRDO1obj2PlainData_hex, 32)

        calcolaCRC_SRDOx(SRDOx.SRDO1)

    End Sub

    Private Sub txtSRDO1obj2InvertedData_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1obj2InvertedData_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO1obj2InvertedData_dec, txtSRDO1obj2InvertedData_hex, 32)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub
    Private Sub txtSRDO1InformationDirection_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1InformationDirection_hex.TextChanged
        ' A field that has both handlers runs calcolaCRC_SRDOx twice for each edit. The write into
        ' the partner box fires that box's handler, which recomputes inside the nested call. The
        ' outer handler then recomputes again.
        txt_TextChanged_hex_to_dec(txtSRDO1InformationDirection_hex, txtSRDO1InformationDirection_dec)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1RefreshTimeSCT_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1RefreshTimeSCT_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO1RefreshTimeSCT_hex, txtSRDO1RefreshTimeSCT_dec)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    ''' <summary>
    ''' This handler is also wired to txtSRDO2SRVT_hex. Whichever box raises the event, it converts
    ''' txtSRDO1SRVT_hex into txtSRDO1SRVT_dec and recomputes for SRDO1.
    ''' </summary>
    Private Sub txtSRDO1SRVT_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1SRVT_hex.TextChanged, txtSRDO2SRVT_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO1SRVT_hex, txtSRDO1SRVT_dec)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1COBID1_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1COBID1_hex.TextChanged
        ' The hex COB-ID is synced back to the decimal box as unsigned, so "FFFFFFFF" shows as
        ' 4294967295.
        txt_TextChanged_hex_to_dec(txtSRDO1COBID1_hex, txtSRDO1COBID1_dec)

        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub


End Class
