Imports System.Diagnostics
Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test drives the window as a user would: the form as My.Application makes it, text typed
''' into a focused box, results read from the boxes. Expected signatures are CRC-16 with polynomial
''' &amp;H1021, start 0, no reflection (CRC-16/XMODEM), computed outside the code under test over the
''' fields low byte first.
''' </summary>
Public Class Form1Tests

#Region " Helpers "
    Private Shared Function ShownForm() As Form1
        ' The invariant culture makes "1.5" and "-2.5" parse and print with a dot on any machine,
        ' so the float expectations below do not depend on where the tests run.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim f As New Form1()
        ' Showing the form creates its window handles, so that Focus in Type can succeed and the
        ' text-change handlers run as they would for a user.
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Brings the box's tab forward and gives it focus, as a user clicking into it, then types over
    ''' its text one key at a time.
    ''' </summary>
    Private Shared Sub Type(box As TextBox, text As String)
        ' Walks up the parents to the enclosing TabPage, so every box passed in must sit on one;
        ' otherwise the walk runs out of parents and fails.
        Dim page As Control = box.Parent
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        ' The box's tab must be the selected one, or the box is hidden and Focus returns False.
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        Assert.True(box.Focus())
        ' The first character replaces the whole text, so the old value goes at once, and an empty
        ' text leaves the box blank.
        box.Text = text.Substring(0, Math.Min(1, text.Length))
        ' Each remaining key is appended on its own, so the handlers see every prefix: "385"
        ' arrives as "3", then "38", then "385".
        For Each key As Char In text.Substring(Math.Min(1, text.Length))
            box.Text &= key
        Next
    End Sub
#End Region

#Region " Start, signatures and mirroring "
    <Fact>
    Public Sub Start_ProgramKeepsRunningWithItsWindow()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LorsaTra.exe")
        ' Runs the built program under mono, with its path quoted in case it contains spaces.
        Using p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' WaitForExit returns True only if the process ended within five seconds, which
                ' would mean it did not stay up with its window.
                Assert.False(p.WaitForExit(5000), "the program ended at its start")
            Finally
                ' Kills the still-running program so it does not outlive the test.
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Srdo1_SignatureFollowsTheEnteredFields()
        Using f As Form1 = ShownForm()
            ' The signature already shown before anything is typed.
            Assert.Equal("11313", f.txtCRC_SRDO1_dec.Text)
            Type(f.txtSRDO1COBID1_dec, "385")
            Assert.Equal("41134", f.txtCRC_SRDO1_dec.Text)
            ' SRVT is entered on its decimal side and the refresh time on its hex side, so both
            ' kinds of entry must feed the signature.
            Type(f.txtSRDO1SRVT_dec, "30")
            Type(f.txtSRDO1RefreshTimeSCT_hex, "0032")
            Assert.Equal("25211", f.txtCRC_SRDO1_dec.Text)
            ' The same signature in four uppercase hex digits: 627B is 25211.
            Assert.Equal("627B", f.txtCRC_SRDO1_hex.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Srdo2_SignatureFollowsItsOwnFieldsOnly()
        Using f As Form1 = ShownForm()
            Assert.Equal("53632", f.txtCRC_SRDO2_dec.Text)
            Type(f.txtSRDO2COBID2_dec, "387")
            Type(f.txtSRDO2SRVT_hex, "1E")
            Assert.Equal("4306", f.txtCRC_SRDO2_dec.Text)
            Assert.Equal("10D2", f.txtCRC_SRDO2_hex.Text)
            ' SRDO1's signature keeps its starting value, 2C31 being 11313, so SRDO2 entries do
            ' not reach it.
            Assert.Equal("11313", f.txtCRC_SRDO1_dec.Text)
            Assert.Equal("2C31", f.txtCRC_SRDO1_hex.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Application_SignatureTakesFloatBitsAndSignedInt32()
        Using f As Form1 = ShownForm()
            Assert.Equal("17997", f.txtCRC_APP_dec.Text)
            Type(f.AI_input_scaling_1_PV_float_dec, "1.5")
            ' 3FC00000 is the IEEE 754 single-precision bit pattern of 1.5.
            Assert.Equal("3FC00000", f.AI_input_scaling_1_PV_float_hex.Text)
            Type(f.AI_input_offset_int32_hex, "FFFFFFFE")
            ' The hex is read as a two's-complement Int32, so FFFFFFFE shows as -2.
            Assert.Equal("-2", f.AI_input_offset_int32_dec.Text)
            Assert.Equal("5159", f.txtCRC_APP_dec.Text)
            Assert.Equal("1427", f.txtCRC_APP_hex.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Fields_MirrorBetweenDecimalAndHex()
        Using f As Form1 = ShownForm()
            Type(f.txtSRDO1InformationDirection_dec, "5")
            Assert.Equal("05", f.txtSRDO1InformationDirection_hex.Text)
            Type(f.txtSRDO1RefreshTimeSCT_dec, "10")
            ' The decimal 10 is mirrored as hex padded to four digits.
            Assert.Equal("000A", f.txtSRDO1RefreshTimeSCT_hex.Text)
            Type(f.txtSRDO2COBID1_dec, "385")
            Assert.Equal("00000181", f.txtSRDO2COBID1_hex.Text)
            Type(f.txtSRDO2obj1PlainData_hex, "FFFFFFFF")
            ' Plain data is shown unsigned, so FFFFFFFF becomes 4294967295 rather than -1.
            Assert.Equal("4294967295", f.txtSRDO2obj1PlainData_dec.Text)
            Type(f.AI_input_offset_float_hex, "C0200000")
            Assert.Equal("-2.5", f.AI_input_offset_float_dec.Text)
            Type(f.AI_input_scaling_2_PV_float_dec, "-2.5")
            Assert.Equal("C0200000", f.AI_input_scaling_2_PV_float_hex.Text)
            Type(f.AI_input_scaling_1_PV_int32_dec, "-2")
            ' A negative Int32 is written back as its two's-complement bits.
            Assert.Equal("FFFFFFFE", f.AI_input_scaling_1_PV_int32_hex.Text)
        End Using
    End Sub
#End Region

#Region " Error paths "
    <Fact>
    Public Sub EmptyField_BlanksTheSignatureInsteadOfZero()
        Using f As Form1 = ShownForm()
            Type(f.txtSRDO1obj2InvertedData_dec, "")
            Assert.Equal("", f.txtSRDO1obj2InvertedData_hex.Text)
            ' An empty field leaves the signature blank rather than computing it with a zero.
            Assert.Equal("", f.txtCRC_SRDO1_dec.Text)
            Assert.Equal("", f.txtCRC_SRDO1_hex.Text)
            Type(f.AI_filter_constant_dec, "")
            Assert.Equal("", f.txtCRC_APP_dec.Text)
            Assert.Equal("", f.txtCRC_APP_hex.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BadEntry_ClearsTheEntryAndItsPartner()
        Using f As Form1 = ShownForm()
            ' 256 is rejected, so the entry, its hex partner and the SRDO2 signature are all
            ' cleared.
            Type(f.txtSRDO2HighestSubIndex_dec, "256")
            Assert.Equal("", f.txtSRDO2HighestSubIndex_dec.Text)
            Assert.Equal("", f.txtSRDO2HighestSubIndex_hex.Text)
            Assert.Equal("", f.txtCRC_SRDO2_dec.Text)
            ' G is not a hex digit.
            Type(f.txtSRDO1COBID2_hex, "12G")
            Assert.Equal("", f.txtSRDO1COBID2_hex.Text)
            Assert.Equal("", f.txtSRDO1COBID2_dec.Text)
            Assert.Equal("", f.txtCRC_SRDO1_dec.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnparsableFloatHex_BlanksTheApplicationSignature()
        Using f As Form1 = ShownForm()
            ' Nine hex digits are more than the eight that a 32-bit float's bits can fill.
            Type(f.AI_input_scaling_2_PV_float_hex, "123456789")
            Assert.Equal("", f.AI_input_scaling_2_PV_float_dec.Text)
            Assert.Equal("", f.txtCRC_APP_dec.Text)
            Assert.Equal("", f.txtCRC_APP_hex.Text)
        End Using
    End Sub
#End Region

End Class
