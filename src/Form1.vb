' Holds the form's CRC helpers and part of its control fields. calcolaCRC_SRDOx reads ten decimal
' text boxes for either SRDO1 or SRDO2, parses each into an unsigned field of fixed width, and
' passes them in a set order to calcCRC_SafetyCommunicationParam. It writes the resulting 16-bit
' value back to that SRDO's CRC box. srdoCrcCalc is a one-byte table-driven CRC step, meant to be
' called once per byte with the previous result fed back in. The WithEvents fields at the end hold
' paired decimal and hex text boxes, labels and group boxes for the user interface.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " to be placed at end stop "

#Region " CRC theory "

#Region " K-BUS protocol "
#Region " CRC_CCITT "
    ''' <summary>
    ''' One MSB-first step of a table-driven CRC-CCITT. It folds a single byte into the running crc
    ''' and returns the new value.
    ''' Example: crc 0 and value 1 give tmp 1, so the result is table entry 1, &amp;H1021.
    ''' </summary>
    Private Function srdoCrcCalc(ByVal crc As UInt16, ByVal value As Byte) As UInt16
        ' The table has 256 entries (32 rows of 8), one for every value tmp can take. It is a
        ' local array, so it is rebuilt on every call, and callers folding many bytes pay that
        ' cost per byte.
        Dim CRC_CCITT_table As UInt16() = {&H0, &H1021, &H2042, &H3063, &H4084, &H50A5, &H60C6, &H70E7, _
                       &H8108, &H9129, &HA14A, &HB16B, &HC18C, &HD1AD, &HE1CE, &HF1EF, _
                       &H1231, &H210, &H3273, &H2252, &H52B5, &H4294, &H72F7, &H62D6, _
                       &H9339, &H8318, &HB37B, &HA35A, &HD3BD, &HC39C, &HF3FF, &HE3DE, _
                       &H2462, &H3443, &H420, &H1401, &H64E6, &H74C7, &H44A4, &H5485, _
                       &HA56A, &HB54B, &H8528, &H9509, &HE5EE, &HF5CF, &HC5AC, &HD58D, _
                       &H3653, &H2672, &H1611, &H630, &H76D7, &H66F6, &H5695, &H46B4, _
                       &HB75B, &HA77A, &H9719, &H8738, &HF7DF, &HE7FE, &HD79D, &HC7BC, _
                       &H48C4, &H58E5, &H6886, &H78A7, &H840, &H1861, &H2802, &H3823, _
                       &HC9CC, &HD9ED, &HE98E, &HF9AF, &H8948, &H9969, &HA90A, &HB92B, _
                       &H5AF5, &H4AD4, &H7AB7, &H6A96, &H1A71, &HA50, &H3A33, &H2A12, _
                       &HDBFD, &HCBDC, &HFBBF, &HEB9E, &H9B79, &H8B58, &HBB3B, &HAB1A, _
                       &H6CA6, &H7C87, &H4CE4, &H5CC5, &H2C22, &H3C03, &HC60, &H1C41, _
                       &HEDAE, &HFD8F, &HCDEC, &HDDCD, &HAD2A, &HBD0B, &H8D68, &H9D49, _
                       &H7E97, &H6EB6, &H5ED5, &H4EF4, &H3E13, &H2E32, &H1E51, &HE70, _
                       &HFF9F, &HEFBE, &HDFDD, &HCFFC, &HBF1B, &HAF3A, &H9F59, &H8F78, _
                       &H9188, &H81A9, &HB1CA, &HA1EB, &HD10C, &HC12D, &HF14E, &HE16F, _
                       &H1080, &HA1, &H30C2, &H20E3, &H5004, &H4025, &H7046, &H6067, _
                       &H83B9, &H9398, &HA3FB, &HB3DA, &HC33D, &HD31C, &HE37F, &HF35E, _
                       &H2B1, &H1290, &H22F3, &H32D2, &H4235, &H5214, &H6277, &H7256, _
                       &HB5EA, &HA5CB, &H95A8, &H8589, &HF56E, &HE54F, &HD52C, &HC50D, _
                       &H34E2, &H24C3, &H14A0, &H481, &H7466, &H6447, &H5424, &H4405, _
                       &HA7DB, &HB7FA, &H8799, &H97B8, &HE75F, &HF77E, &HC71D, &HD73C, _
                       &H26D3, &H36F2, &H691, &H16B0, &H6657, &H7676, &H4615, &H5634, _
                       &HD94C, &HC96D, &HF90E, &HE92F, &H99C8, &H89E9, &HB98A, &HA9AB, _
                       &H5844, &H4865, &H7806, &H6827, &H18C0, &H8E1, &H3882, &H28A3, _
                       &HCB7D, &HDB5C, &HEB3F, &HFB1E, &H8BF9, &H9BD8, &HABBB, &HBB9A, _
                       &H4A75, &H5A54, &H6A37, &H7A16, &HAF1, &H1AD0, &H2AB3, &H3A92, _
                       &HFD2E, &HED0F, &HDD6C, &HCD4D, &HBDAA, &HAD8B, &H9DE8, &H8DC9, _
                       &H7C26, &H6C07, &H5C64, &H4C45, &H3CA2, &H2C83, &H1CE0, &HCC1, _
                       &HEF1F, &HFF3E, &HCF5D, &HDF7C, &HAF9B, &HBFBA, &H8FD9, &H9FF8, _
                       &H6E17, &H7E36, &H4E55, &H5E74, &H2E93, &H3EB2, &HED1, &H1EF0}
        ' tmp is always within 0..255, because crc >> 8 on a UInt16 leaves only the high byte and
        ' value is a Byte. The table lookup therefore cannot go out of range.
        Dim tmp As UInt16

        ' The following test values have been used in debugging:
        ' dosimeter data
        ' Byte 0:      A9           1010 1001 B     (Info_direction      / SRVT)
        ' Bytes 1..2:  614E         0110 0001 0100 1110B (Expected_duration)
        ' Bytes 3..6:  0B280800     0000 1011 0010 1000 0000 1000 0000 0000B (COBID1)
        ' Bytes 7..10: 14000804     0001 0100 0000 0000 0000 1000 0000 0100B (COBID2)
        ' Byte 11:     02           0000 0010B (Highest_Subindex)
        ' Byte 12..15: FFFFFFFF     1111 1111 1111 1111 1111 1111 1111 1111B (Object 1 Plain Data)
        ' Byte 16..19: FFFFFFFF     1111 1111 1111 1111 1111 1111 1111 1111B (Object 1 Inverted Data)
        ' Byte 20..23: 00000000     0000 0000 0000 0000 0000 0000 0000 0000B (Object 2 Plain Data)
        ' Byte 24..27: FFFFFFFF     1111 1111 1111 1111 1111 1111 1111 1111B (Object 2 Inverted Data)

        tmp = (crc >> 8) Xor value
        ' The mask keeps only the low byte before shifting, so the shifted part is at most &HFF00
        ' and the Xor still fits in 16 bits when assigned back to crc. Example: crc &H1021 and
        ' value 0 give tmp &H10 (16); entry 16 is &H1231, so the new crc is &H2100 Xor &H1231 =
        ' &H3331.
        crc = ((crc And &HFF) << 8) Xor CRC_CCITT_table(tmp)

        ' The return value must be passed back in as crc for the next byte. The starting crc for
        ' the first byte is chosen by the caller.
        Return crc
    End Function
#End Region
#End Region

#Region " Subroutine for calculating CRC over all parameters "
    ' The following code is derived from routine in section "SRDO MESSAGE"
    ' 4.1 SRDO CRC code written in the C language 
    ' Document "TN_836_V04 field bus safety communication protocol.pdf"

    Private Sub calcolaCRC_SRDOx(ByVal SRDO As SRDOx)
        ' Every parse below can set this flag, and all ten fields are parsed before it is checked.
        ' A single bad box therefore suppresses the CRC for the whole SRDO.
        Dim SRDO_error As Boolean = False

        Dim information_direction As Byte
        Dim SRDO_refresh_time_in_SCT As UInt16
        Dim SRVT As Byte
        Dim COB_ID_1 As UInt32
        Dim COB_ID_2 As UInt32
        Dim highest_subindex As Byte
        Dim obj1_plain_data As UInt32
        Dim obj1_inverted_data As UInt32
        Dim obj2_plain_data As UInt32
        Dim obj2_inverted_data As UInt32

        ' This stays 0 when any parse fails, but it is never displayed in that case, because
        ' crc_ok decides what is written.
        Dim crc_result As UInt16 = 0
        Dim crc_ok As Boolean

        Dim text_information_direction As String
        Dim text_SRDO_refresh_time_in_SCT As String
        Dim text_SRVT As String
        Dim text_COB_ID_1 As String
        Dim text_COB_ID_2 As String
        Dim text_highest_subindex As String
        Dim text_obj1_plain_data As String
        Dim text_obj1_inverted_data As String
        Dim text_obj2_plain_data As String
        Dim text_obj2_inverted_data As String
        ' Any value other than SRDOx.SRDO1 takes the SRDO2 boxes, so only these two sets of inputs
        ' are ever read.
        If SRDO = SRDOx.SRDO1 Then
            text_information_direction = txtSRDO1InformationDirection_dec.Text
            text_SRDO_refresh_time_in_SCT = txtSRDO1RefreshTimeSCT_dec.Text
            text_SRVT = txtSRDO1SRVT_dec.Text
            text_COB_ID_1 = txtSRDO1COBID1_dec.Text
            text_COB_ID_2 = txtSRDO1COBID2_dec.Text
            text_highest_subindex = txtSRDO1HighestSubIndex_dec.Text
            text_obj1_plain_data = txtSRDO1obj1PlainData_dec.Text
            text_obj1_inverted_data = txtSRDO1obj1InvertedData_dec.Text
            text_obj2_plain_data = txtSRDO1obj2PlainData_dec.Text
            text_obj2_inverted_data = txtSRDO1obj2InvertedData_dec.Text
        Else
            text_information_direction = txtSRDO2InformationDirection_dec.Text
            text_SRDO_refresh_time_in_SCT = txtSRDO2RefreshTimeSCT_dec.Text
            text_SRVT = txtSRDO2SRVT_dec.Text
            text_COB_ID_1 = txtSRDO2COBID1_dec.Text
            text_COB_ID_2 = txtSRDO2COBID2_dec.Text
            text_highest_subindex = txtSRDO2HighestSubIndex_dec.Text
            text_obj1_plain_data = txtSRDO2obj1PlainData_dec.Text
            text_obj1_inverted_data = txtSRDO2obj1InvertedData_dec.Text
            text_obj2_plain_data = txtSRDO2obj2PlainData_dec.Text
            text_obj2_inverted_data = txtSRDO2obj2InvertedData_dec.Text
        End If
        ' ========================
        ' === DECIMAL ENTRIES ====
        ' ========================
        ' Make local copy of entries for calculating CRC
        If Not Byte.TryParse(text_information_direction, information_direction) Then
            ' Byte.TryParse rejects empty text, signs that make the value negative, non-numeric
            ' text and anything above 255. For example, "256" sets the error flag.
            SRDO_error = True
        End If
        If Not UInt16.TryParse(text_SRDO_refresh_time_in_SCT, SRDO_refresh_time_in_SCT) Then
            ' The refresh time must fit a UInt16 (0..65535), so "70000" is rejected here even
            ' though it is a valid number.
            SRDO_error = True
        End If
        If Not Byte.TryParse(text_SRVT, SRVT) Then
            SRDO_error = True
        End If
        If Not UInt32.TryParse(text_COB_ID_1, COB_ID_1) Then
            ' COB-IDs and the object data words are parsed as UInt32, so decimal values from 0 up
            ' to 4294967295 are accepted. Hex text such as "FF" fails, because these are the _dec
            ' boxes.
            SRDO_error = True
        End If
        If Not UInt32.TryParse(text_COB_ID_2, COB_ID_2) Then
            SRDO_error = True
        End If
        If Not Byte.TryParse(text_highest_subindex, highest_subindex) Then
            ' The highest sub-index is limited to a Byte like the information direction and SRVT.
            SRDO_error = True
        End If
        If Not UInt32.TryParse(text_obj1_plain_data, obj1_plain_data) Then
            SRDO_error = True
        End If
        If Not UInt32.TryParse(text_obj1_inverted_data, obj1_inverted_data) Then
            SRDO_error = True
        End If
        If Not UInt32.TryParse(text_obj2_plain_data, obj2_plain_data) Then
            SRDO_error = True
        End If
        If Not UInt32.TryParse(text_obj2_inverted_data, obj2_inverted_data) Then
            SRDO_error = True
        End If

        ' Computing the CRC only when every field parsed keeps a partly filled form from producing
        ' a misleading value.
        If SRDO_error Then
            crc_ok = False
        Else
            ' The argument order is fixed: direction, refresh time, SRVT, both COB-IDs and the
            ' highest sub-index come first. Then each data word follows its sub-index number, 1 to
            ' 4, with plain and inverted data of object 1 before those of object 2. Swapping any
            ' pair changes the CRC.
            crc_result = calcCRC_SafetyCommunicationParam(information_direction, SRDO_refresh_time_in_SCT, SRVT, COB_ID_1, COB_ID_2, highest_subindex, 1, obj1_plain_data, 2, obj1_inverted_data, 3, obj2_plain_data, 4, obj2_inverted_data)
            ' crc_ok is only a record of which branch ran. It selects between showing crc_result
            ' and clearing the output box below.
            crc_ok = True
        End If

        ' Assign result
        If SRDO = SRDOx.SRDO1 Then
            If crc_ok Then
                ' The UInt16 result is put into Text through an implicit conversion to its decimal
                ' string, for example 13105 for &H3331.
                txtCRC_SRDO1_dec.Text = crc_result
            Else
                ' Clearing the box, rather than leaving the previous value, shows the user that
                ' the current inputs did not produce a CRC.
                txtCRC_SRDO1_dec.Text = String.Empty
            End If
        Else
            If crc_ok Then
                txtCRC_SRDO2_dec.Text = crc_result
            Else
                txtCRC_SRDO2_dec.Text = String.Empty
            End If
        End If


    End Sub
#End Region

#End Region

    ' ===========================================================================================================
    ' ===========================================================================================================
    ' =============================== BEGIN USER INTERFACE ======================================================
    ' ===========================================================================================================
    ' ===========================================================================================================

#End Region


    ' Add declarations
    Friend WithEvents AI_filter_type_hex As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each Friend WithEvents field lets methods with a Handles clause receive that control's
    ''' events. Most values appear as a _dec and _hex text box pair for the same quantity.
    ''' </summary>
    Friend WithEvents AI_decimal_digits_PV_dec As System.Windows.Forms.TextBox
    Friend WithEvents AI_decimal_digits_PV_hex As System.Windows.Forms.TextBox
    Friend WithEvents AI_physical_unit_PV_dec As System.Windows.Forms.TextBox
    Friend WithEvents AI_physical_unit_PV_hex As System.Windows.Forms.TextBox
    Friend WithEvents AI_ADC_sample_rate_dec As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents AI_ADC_sample_rate_hex As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    ''' <summary>
    ''' The scaling and offset values have float in their names and are held in the same dec/hex
    ''' text box pairs as the integer fields.
    ''' </summary>
    Friend WithEvents AI_input_scaling_1_PV_float_dec As System.Windows.Forms.TextBox
    Friend WithEvents AI_input_scaling_1_PV_float_hex As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents AI_input_scaling_2_PV_float_hex As System.Windows.Forms.TextBox
    Friend WithEvents AI_input_scaling_2_PV_float_dec As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents AI_input_offset_float_hex As System.Windows.Forms.TextBox
    Friend WithEvents AI_input_offset_float_dec As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' These group boxes and the picture box are layout containers. Only their declarations appear
    ''' here, and no event handling for them is shown.
    ''' </summary>
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
