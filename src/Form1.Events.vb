Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Events"
    ''' <summary>
    ''' Selects which of the two safety message settings calcolaCRC_SRDOx recomputes. Each field
    ''' handler passes the message its box belongs to.
    ''' </summary>
    Private Enum SRDOx
        ''' <summary>
        ''' With no values given, SRDO1 gets 0 and SRDO2 gets 1. The handlers shown here pass only
        ''' the names, never the numbers.
        ''' </summary>
        SRDO1
        SRDO2
    End Enum

#Region "Event handler layout checksum calculation"
    ''' <summary>
    ''' Every SRDO1 field handler mirrors the edited box into its partner, then recomputes the SRDO1
    ''' checksum. Keep this order so the partner box already holds the new value when the checksum
    ''' is taken.
    ''' </summary>
    Private Sub txtSRDO1COBID2_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1COBID2_hex.TextChanged
        ' Writing the decimal box fires that box's own handler. Its conversion back is skipped
        ' because this hex box has focus, but it still calls the SRDO1 recompute, so each
        ' keystroke here runs the recompute twice: once nested and once on the next line.
        txt_TextChanged_hex_to_dec(txtSRDO1COBID2_hex, txtSRDO1COBID2_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1HighestSubIndex_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1HighestSubIndex_hex.TextChanged
        ' The hex converter accepts up to eight digits with no width check, so typing "1FF" puts
        ' 511 in the decimal box even though this field is one byte wide. The 8-bit limit only
        ' applies when typing on the decimal side.
        txt_TextChanged_hex_to_dec(txtSRDO1HighestSubIndex_hex, txtSRDO1HighestSubIndex_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1obj1PlainData_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1obj1PlainData_hex.TextChanged
        ' Object data is a full 32-bit field. Example: "FFFFFFFF" gives 4294967295 and "0" gives
        ' 0.
        txt_TextChanged_hex_to_dec(txtSRDO1obj1PlainData_hex, txtSRDO1obj1PlainData_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1obj1InvertedData_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1obj1InvertedData_hex.TextChanged
        ' Nothing here derives the inverted value from the plain one. Each box pair is converted
        ' and edited on its own, and both go into the checksum as entered.
        txt_TextChanged_hex_to_dec(txtSRDO1obj1InvertedData_hex, txtSRDO1obj1InvertedData_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1obj2PlainData_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1obj2PlainData_hex.TextChanged
        ' Same pattern as object 1: convert into the decimal partner, then recompute SRDO1.
        txt_TextChanged_hex_to_dec(txtSRDO1obj2PlainData_hex, txtSRDO1obj2PlainData_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    Private Sub txtSRDO1obj2InvertedData_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO1obj2InvertedData_hex.TextChanged
        ' This is the last SRDO1 hex handler in the list. Together with the ones above, every
        ' SRDO1 field recomputes from both its decimal and its hex box.
        txt_TextChanged_hex_to_dec(txtSRDO1obj2InvertedData_hex, txtSRDO1obj2InvertedData_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO1)
    End Sub

    ''' <summary>
    ''' The checksum boxes only keep their decimal and hexadecimal views in step. They never call a
    ''' recompute, so writing a result into them cannot start another checksum pass.
    ''' </summary>
    Private Sub txtCRC_SRDO2_dec_TextChanged(sender As Object, e As EventArgs) Handles txtCRC_SRDO2_dec.TextChanged
        ' Width 16 matches the UInt16 checksum. Example: "65535" gives "FFFF", while "65536" makes
        ' CUShort throw and clears this box, which then blanks the hex box too.
        txt_TextChanged_dec_to_hex(txtCRC_SRDO2_dec, txtCRC_SRDO2_hex, 16)
    End Sub

    Private Sub txtCRC_SRDO2_hex_TextChanged(sender As Object, e As EventArgs) Handles txtCRC_SRDO2_hex.TextChanged
        ' A value typed here is not limited to 16 bits. Example: "10000" shows 65536, and the
        ' decimal handler's conversion back is skipped while this box has focus.
        txt_TextChanged_hex_to_dec(txtCRC_SRDO2_hex, txtCRC_SRDO2_dec)
    End Sub

    ''' <summary>
    ''' Decimal-side handlers pass the field width in bits to the converter. Direction, SRVT and
    ''' highest subindex use 8, refresh time uses 16, and COB-IDs and object data use 32. Give any
    ''' new field the width that matches its size.
    ''' </summary>
    Private Sub txtSRDO2InformationDirection_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2InformationDirection_dec.TextChanged
        ' If CByte throws, for example on "256", the Catch clears this box. That re-enters this
        ' handler with empty text, which blanks the hex box and recomputes. The outer call then
        ' recomputes again with the same empty field.
        txt_TextChanged_dec_to_hex(txtSRDO2InformationDirection_dec, txtSRDO2InformationDirection_hex, 8)
        ' A change to an SRDO2 field recomputes only the SRDO2 checksum, never the SRDO1 one.
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Example: "1000" gives "03E8", and "70000" exceeds UInt16 and clears the entry.
    ''' </summary>
    Private Sub txtSRDO2RefreshTimeSCT_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2RefreshTimeSCT_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2RefreshTimeSCT_dec, txtSRDO2RefreshTimeSCT_hex, 16)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' SRVT is one byte: "200" gives "C8", and a negative value fails CByte and is cleared.
    ''' </summary>
    Private Sub txtSRDO2SRVT_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2SRVT_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2SRVT_dec, txtSRDO2SRVT_hex, 8)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' COB-IDs pad to eight digits. Example: "257" gives "00000101", and "-1" fails CUInt and is
    ''' cleared.
    ''' </summary>
    Private Sub txtSRDO2COBID1_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2COBID1_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2COBID1_dec, txtSRDO2COBID1_hex, 32)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Same width and handling as the first COB-ID. Only the boxes differ.
    ''' </summary>
    Private Sub txtSRDO2COBID2_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2COBID2_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2COBID2_dec, txtSRDO2COBID2_hex, 32)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Width 8, so a highest subindex of "4" gives "04".
    ''' </summary>
    Private Sub txtSRDO2HighestSubIndex_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2HighestSubIndex_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2HighestSubIndex_dec, txtSRDO2HighestSubIndex_hex, 8)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' This decimal entry, like the other object data fields, is read as unsigned 32-bit.
    ''' </summary>
    Private Sub txtSRDO2obj1PlainData_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2obj1PlainData_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2obj1PlainData_dec, txtSRDO2obj1PlainData_hex, 32)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' The inverted data is typed separately. It is not computed from the plain data box.
    ''' </summary>
    Private Sub txtSRDO2obj1InvertedData_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2obj1InvertedData_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2obj1InvertedData_dec, txtSRDO2obj1InvertedData_hex, 32)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Same 32-bit conversion as object 1.
    ''' </summary>
    Private Sub txtSRDO2obj2PlainData_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2obj2PlainData_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2obj2PlainData_dec, txtSRDO2obj2PlainData_hex, 32)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' This is the last SRDO2 decimal handler. Each one ends with the SRDO2 recompute.
    ''' </summary>
    Private Sub txtSRDO2obj2InvertedData_dec_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2obj2InvertedData_dec.TextChanged
        txt_TextChanged_dec_to_hex(txtSRDO2obj2InvertedData_dec, txtSRDO2obj2InvertedData_hex, 32)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Hexadecimal-side handlers pass no width, so the decimal partner takes whatever the hex text
    ''' gives.
    ''' </summary>
    Private Sub txtSRDO2InformationDirection_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2InformationDirection_hex.TextChanged
        ' Example: "FF" gives 255. The nested decimal handler also recomputes SRDO2 before this
        ' call does.
        txt_TextChanged_hex_to_dec(txtSRDO2InformationDirection_hex, txtSRDO2InformationDirection_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)

    End Sub

    ''' <summary>
    ''' Example: "3E8" gives 1000 in the decimal box.
    ''' </summary>
    Private Sub txtSRDO2RefreshTimeSCT_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2RefreshTimeSCT_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2RefreshTimeSCT_hex, txtSRDO2RefreshTimeSCT_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' This SRDO2 SRVT box also feeds its value into the SRDO1 SRVT hex handler, which is wired to
    ''' the same event.
    ''' </summary>
    Private Sub txtSRDO2SRVT_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2SRVT_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2SRVT_hex, txtSRDO2SRVT_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Example: "181" gives 385 in the decimal box.
    ''' </summary>
    Private Sub txtSRDO2COBID1_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2COBID1_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2COBID1_hex, txtSRDO2COBID1_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Same conversion as the first SRDO2 COB-ID.
    ''' </summary>
    Private Sub txtSRDO2COBID2_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2COBID2_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2COBID2_hex, txtSRDO2COBID2_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' As on the SRDO1 side, "1FF" puts 511 in the one-byte decimal box.
    ''' </summary>
    Private Sub txtSRDO2HighestSubIndex_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2HighestSubIndex_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2HighestSubIndex_hex, txtSRDO2HighestSubIndex_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Up to eight hex digits are accepted. A ninth digit makes the converter throw and clears this
    ''' box.
    ''' </summary>
    Private Sub txtSRDO2obj1PlainData_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2obj1PlainData_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2obj1PlainData_hex, txtSRDO2obj1PlainData_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' The inverted data is converted on its own, like its SRDO1 counterpart.
    ''' </summary>
    Private Sub txtSRDO2obj1InvertedData_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2obj1InvertedData_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2obj1InvertedData_hex, txtSRDO2obj1InvertedData_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' Same handling as object 1 plain data.
    ''' </summary>
    Private Sub txtSRDO2obj2PlainData_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2obj2PlainData_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2obj2PlainData_hex, txtSRDO2obj2PlainData_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' This is the last SRDO2 field. All twenty SRDO2 field boxes, decimal and hex, call the SRDO2
    ''' recompute.
    ''' </summary>
    Private Sub txtSRDO2obj2InvertedData_hex_TextChanged(sender As Object, e As EventArgs) Handles txtSRDO2obj2InvertedData_hex.TextChanged
        txt_TextChanged_hex_to_dec(txtSRDO2obj2InvertedData_hex, txtSRDO2obj2InvertedData_dec)
        calcolaCRC_SRDOx(SRDOx.SRDO2)
    End Sub

    ''' <summary>
    ''' The application checksum box is mirrored the same way as the SRDO2 checksum. Like it, it is
    ''' not an input to any recompute.
    ''' </summary>
    Private Sub txtCRC_APP_dec_TextChanged(sender As Object, e As EventArgs) Handles txtCRC_APP_dec.TextChanged
        ' When calcolaCRC_Application writes String.Empty after a bad field, this handler takes
        ' the empty branch and also blanks the hex box, unless that box has focus. Both views then
        ' clear together.
        txt_TextChanged_dec_to_hex(txtCRC_APP_dec, txtCRC_APP_hex, 16)
    End Sub

    Private Sub txtCRC_APP_hex_TextChanged(sender As Object, e As EventArgs) Handles txtCRC_APP_hex.TextChanged
        ' A 16-bit result such as 4660 arrives in the decimal box and shows here as "1234". Going
        ' the other way, this converter does not limit the value to 16 bits.
        txt_TextChanged_hex_to_dec(txtCRC_APP_hex, txtCRC_APP_dec)
    End Sub

    ''' <summary>
    ''' Every analog input parameter change recomputes the application checksum and leaves the SRDO
    ''' checksums untouched.
    ''' </summary>
    Private Sub AI_ADC_sample_rate_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_ADC_sample_rate_dec.TextChanged
        ' Unsigned 32-bit: "-1" fails CUInt and clears the box. An empty entry blanks the hex box,
        ' and calcolaCRC_Application then clears the checksum.
        txt_TextChanged_dec_to_hex(AI_ADC_sample_rate_dec, AI_ADC_sample_rate_hex, 32)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_physical_unit_PV_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_physical_unit_PV_dec.TextChanged
        ' The physical unit is treated as a full unsigned 32-bit value here and in the checksum.
        txt_TextChanged_dec_to_hex(AI_physical_unit_PV_dec, AI_physical_unit_PV_hex, 32)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_decimal_digits_PV_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_decimal_digits_PV_dec.TextChanged
        ' Width 8 matches the Byte.TryParse check in calcolaCRC_Application, so "256" is refused
        ' on both sides.
        txt_TextChanged_dec_to_hex(AI_decimal_digits_PV_dec, AI_decimal_digits_PV_hex, 8)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_filter_type_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_filter_type_dec.TextChanged
        ' Same one-byte rule as decimal digits.
        txt_TextChanged_dec_to_hex(AI_filter_type_dec, AI_filter_type_hex, 8)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_filter_constant_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_filter_constant_dec.TextChanged
        ' Width 16 matches the UInt16 checksum field. Example: "100" gives "0064".
        txt_TextChanged_dec_to_hex(AI_filter_constant_dec, AI_filter_constant_hex, 16)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_input_scaling_1_PV_int32_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_input_scaling_1_PV_int32_dec.TextChanged
        ' Hex already gives eight digits for a negative value, so PadLeft only matters for
        ' positive ones. Example: "10" gives "0000000A".
        txt_TextChanged_dec_to_hex(AI_input_scaling_1_PV_int32_dec, AI_input_scaling_1_PV_int32_hex, 32, True)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_input_scaling_2_PV_int32_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_input_scaling_2_PV_int32_dec.TextChanged
        ' Same signed 32-bit conversion as scaling 1.
        txt_TextChanged_dec_to_hex(AI_input_scaling_2_PV_int32_dec, AI_input_scaling_2_PV_int32_hex, 32, True)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_input_offset_int32_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_input_offset_int32_dec.TextChanged
        ' The offset uses the same signed conversion, so "-1" gives "FFFFFFFF".
        txt_TextChanged_dec_to_hex(AI_input_offset_int32_dec, AI_input_offset_int32_hex, 32, True)
        calcolaCRC_Application()
    End Sub
    ''' <summary>
    ''' Example: "3E8" gives 1000. As with the SRDO fields, the decimal box's handler also
    ''' recomputes, so the checksum is taken twice.
    ''' </summary>
    Private Sub AI_ADC_sample_rate_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_ADC_sample_rate_hex.TextChanged
        txt_TextChanged_hex_to_dec(AI_ADC_sample_rate_hex, AI_ADC_sample_rate_dec)
        calcolaCRC_Application()
    End Sub

    ''' <summary>
    ''' Float fields use their own pair of converters, separate from the integer ones, and always
    ''' with width 32.
    ''' </summary>
    Private Sub AI_input_scaling_1_PV_float_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_input_scaling_1_PV_float_dec.TextChanged
        ' calcolaCRC_Application reads float values only from the hex boxes. Converting first
        ' therefore makes sure the hex box holds the new bit pattern before the recompute.
        ' Example: "1.5" gives "3FC00000", with the decimal separator set by the current culture.
        txt_TextChanged_decFloat_to_hex(AI_input_scaling_1_PV_float_dec, AI_input_scaling_1_PV_float_hex, 32)
        calcolaCRC_Application()

    End Sub

    Private Sub AI_input_scaling_1_PV_float_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_input_scaling_1_PV_float_hex.TextChanged
        ' Example: "C0200000" shows "-2.5". Non-hex text or more than eight digits throws and
        ' clears this box.
        txt_TextChanged_hex_to_decFloat(AI_input_scaling_1_PV_float_hex, AI_input_scaling_1_PV_float_dec)
        calcolaCRC_Application()

    End Sub


    Private Sub AI_input_scaling_2_PV_float_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_input_scaling_2_PV_float_dec.TextChanged
        ' The hex box written here is what the checksum reads for scaling 2.
        txt_TextChanged_decFloat_to_hex(AI_input_scaling_2_PV_float_dec, AI_input_scaling_2_PV_float_hex, 32)
        calcolaCRC_Application()

    End Sub

    Private Sub AI_input_scaling_2_PV_float_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_input_scaling_2_PV_float_hex.TextChanged
        ' Reinterprets the typed bits as a Single, as for scaling 1.
        txt_TextChanged_hex_to_decFloat(AI_input_scaling_2_PV_float_hex, AI_input_scaling_2_PV_float_dec)
        calcolaCRC_Application()

    End Sub

    Private Sub AI_input_offset_float_dec_TextChanged(sender As Object, e As EventArgs) Handles AI_input_offset_float_dec.TextChanged
        ' Example: "0" gives "00000000", so a zero offset enters the checksum as four zero bytes.
        txt_TextChanged_decFloat_to_hex(AI_input_offset_float_dec, AI_input_offset_float_hex, 32)
        calcolaCRC_Application()

    End Sub


    Private Sub AI_input_offset_float_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_input_offset_float_hex.TextChanged
        ' The offset's hex text is read directly into the checksum as raw bits.
        txt_TextChanged_hex_to_decFloat(AI_input_offset_float_hex, AI_input_offset_float_dec)
        calcolaCRC_Application()

    End Sub
    Private Sub AI_physical_unit_PV_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_physical_unit_PV_hex.TextChanged
        ' Example: "FFFFFFFF" gives 4294967295, which still passes the UInt32 check in the
        ' recompute.
        txt_TextChanged_hex_to_dec(AI_physical_unit_PV_hex, AI_physical_unit_PV_dec)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_decimal_digits_PV_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_decimal_digits_PV_hex.TextChanged
        ' Typing "1FF" puts 511 in the decimal box. Byte.TryParse then fails in
        ' calcolaCRC_Application, so the checksum box is blanked until the value fits in one byte.
        txt_TextChanged_hex_to_dec(AI_decimal_digits_PV_hex, AI_decimal_digits_PV_dec)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_filter_type_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_filter_type_hex.TextChanged
        ' Likewise, "100" gives 256, which blanks the checksum.
        txt_TextChanged_hex_to_dec(AI_filter_type_hex, AI_filter_type_dec)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_filter_constant_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_filter_constant_hex.TextChanged
        ' Example: "10000" gives 65536, which fails the UInt16 check and blanks the checksum.
        txt_TextChanged_hex_to_dec(AI_filter_constant_hex, AI_filter_constant_dec)
        calcolaCRC_Application()
    End Sub

    ''' <summary>
    ''' The hex side of the int32 scaling and offset fields goes through the signed converter, while
    ''' the other integer fields use the plain hex_to_dec. The decimal side of these fields calls
    ''' dec_to_hex with width 32 and signed, so negative values mirror both ways.
    ''' </summary>
    Private Sub AI_input_scaling_1_PV_int32_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_input_scaling_1_PV_int32_hex.TextChanged
        ' Example: "80000000" shows -2147483648. Nine digits throw and clear the box.
        txt_TextChanged_hex_to_signed_dec(AI_input_scaling_1_PV_int32_hex, AI_input_scaling_1_PV_int32_dec)
        calcolaCRC_Application()
    End Sub

    Private Sub AI_input_scaling_2_PV_int32_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_input_scaling_2_PV_int32_hex.TextChanged
        ' Same signed conversion as scaling 1.
        txt_TextChanged_hex_to_signed_dec(AI_input_scaling_2_PV_int32_hex, AI_input_scaling_2_PV_int32_dec)
        calcolaCRC_Application()
    End Sub


    Private Sub AI_input_offset_int32_hex_TextChanged(sender As Object, e As EventArgs) Handles AI_input_offset_int32_hex.TextChanged
        ' Example: "FFFFFFFF" shows -1, which the recompute feeds back as bytes FF, FF, FF, FF.
        txt_TextChanged_hex_to_signed_dec(AI_input_offset_int32_hex, AI_input_offset_int32_dec)
        calcolaCRC_Application()
    End Sub

#End Region

#End Region

End Class
