''' <summary>
''' Windows form that builds receipt, header and footer text and sends each as a print command to a
''' COM object created at load. Load creates the object and seeds the reader position and three
''' counters. The show and hide buttons set the object's WindowControl property, while the receipt,
''' header and footer buttons each assemble a key=value command and assign it to PrintOutput. Radio
''' buttons change the shared reader position used by every command, and a timer advances the
''' counters so later receipts show new numbers.
''' </summary>
Public Class zendador
    ''' <summary>
    ''' Declared As Object, so WindowControl and PrintOutput are bound late: a misspelled property
    ''' name fails only at run time, not at compile time.
    ''' </summary>
    Public fd_obj As Object
    ''' <summary>
    ''' Kept as a two-character string ("01" to "16") so it can be concatenated straight into the
    ''' ReaderPosition line.
    ''' </summary>
    Public Fp_num As String
    ''' <summary>
    ''' The three counters below are padded by Format in receipt_Click and stepped by Timer1_Tick.
    ''' Each stays below its modulus, so it always fits its padded width.
    ''' </summary>
    Public trans_num As Integer
    Public cw_code As Integer
    Public cw_invoice As Integer

    Private Sub zendador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Creates the automation object by its ProgID. Every button handler uses this instance, so
        ' none of them can run successfully before Load.
        fd_obj = CreateObject("FuelDirect.Application")
        ' Matches the initial reader position chosen by FP_1_CheckedChanged.
        Fp_num = "01"
        trans_num = 10061555
        cw_code = 25041
        cw_invoice = 61555
    End Sub

    Private Sub show_fd_Click(sender As Object, e As EventArgs) Handles show_fd.Click

        ' The command text ends with CR-LF and a NUL character, the same terminator the Hide
        ' command uses.
        fd_obj.WindowControl = "Visible" & vbCrLf & Chr(0)
    End Sub

    Private Sub hide_fd_Click(sender As Object, e As EventArgs) Handles hide_fd.Click
        fd_obj.WindowControl = "Hide" & vbCrLf & Chr(0)
    End Sub

    Private Sub receipt_Click(sender As Object, e As EventArgs) Handles receipt.Click
        Dim product As String
        Dim print_cmd As String
        Dim out_trans_num As String
        Dim cw_code_str As String
        Dim cw_invoice_str As String


        ' The # followed by twelve zeros pads to at least 12 digits. For example, 10061555 becomes
        ' "000010061555". Timer1_Tick keeps the value below 10^9, so at least three leading zeros
        ' always remain.
        out_trans_num = Format(trans_num, "#000000000000")
        product = "Tran# " & ":" & out_trans_num & vbCrLf & vbCrLf & vbCrLf

        product = product & "Pump:6" & vbCrLf
        product = product & "REGULAR UNLEADED" & vbCrLf
        product = product & "Volume: 2.366L" & vbCrLf
        product = product & "Unit Price: $1.559/L" & vbCrLf
        product = product & "Fuel Total: $3.69" & vbCrLf & vbCrLf

        product = product & "HST(15%): $0.48" & vbCrLf & vbCrLf
        product = product & "Tax Included" & vbCrLf & vbCrLf


        product = product & "--------------------" & vbCrLf
        product = product & "CAR WASH INFO" & vbCrLf
        product = product & "--------------------" & vbCrLf
        product = product & "Date : 2017/10/02" & vbCrLf
        product = product & "Bronze" & vbCrLf
        product = product & "Amount     : $6.96" & vbCrLf
        product = product & "HST(15%)    : $1.04" & vbCrLf
        product = product & "Total      : $8.00" & vbCrLf & vbCrLf

        ' Pads to five digits, so a wrapped code such as 32 prints as "00032" inside the starred
        ' box.
        cw_code_str = Format(cw_code, "#00000")
        product = product & " CAR WASH CODE" & vbCrLf
        product = product & "****************" & vbCrLf
        product = product & "**" & "   " & cw_code_str & "    " & "**" & vbCrLf
        product = product & "****************" & vbCrLf & vbCrLf

        ' Embeds an ESC "B" sequence ending in Chr(3) as raw characters in the message. The same
        ' text also appears in receipt_Label.
        product = product & Chr(27) & "B" & "0202354000006" & Chr(3) & vbCrLf
        product = product & "--------------------" & vbCrLf & vbCrLf
        product = product & "PRE-AUTH COMPLETION" & vbCrLf
        product = product & "-----------" & vbCrLf
        product = product & "$11.69" & vbCrLf
        product = product & "-----------" & vbCrLf & vbCrLf
        product = product & "CARD" & vbCrLf
        product = product & "  ************7214" & vbCrLf
        product = product & "VISA" & vbCrLf
        product = product & "DATE        17/10/02" & vbCrLf
        product = product & "TIME        14:31:15" & vbCrLf
        product = product & "REFERENCE #" & vbCrLf
        product = product & "RMSDWC04" & vbCrLf
        product = product & "   076001001087 S" & vbCrLf
        product = product & "AUTH#         153028" & vbCrLf

        ' Pads to seven digits. For example, 61555 becomes "0061555". The invoice number wraps
        ' below 10^6, so its first digit is always 0.
        cw_invoice_str = Format(cw_invoice, "#0000000")
        product = product & "INVOICE #    " & cw_invoice_str & vbCrLf & vbCrLf
        product = product & "000" & vbCrLf

        product = product & "APPROVED          00" & vbCrLf & vbCrLf

        ' Shows the same text on screen that is about to be sent, before the ReaderPosition and
        ' Job lines are prepended.
        receipt_Label.Text = product

        print_cmd = "ReaderPosition=" & Fp_num & vbCrLf
        print_cmd = print_cmd & "Job=Receipt" & vbCrLf


        ' Message is added last, so every following line of product text follows the "Message="
        ' key in the command.
        print_cmd = print_cmd & "Message=" & product


        ' Assigning PrintOutput hands the whole command to the COM object. This command has no
        ' trailing Chr(0), unlike the footer command.
        fd_obj.PrintOutput = print_cmd

    End Sub

    Private Sub Footer_Click(sender As Object, e As EventArgs) Handles Footer.Click
        Dim print_cmd As String
        print_cmd = "ReaderPosition=" & Fp_num & vbCrLf
        print_cmd = print_cmd & "Job=Footer" & vbCrLf
        print_cmd = print_cmd & "Message=     CUSTOMER COPY" & vbCrLf & vbCrLf
        print_cmd = print_cmd & "          THANK YOU" & vbCrLf
        print_cmd = print_cmd & "HAVE A NICE DAY !!!" & vbCrLf
        ' The footer command ends with a blank line and a NUL character.
        print_cmd = print_cmd & "     R123456789" & vbCrLf & vbCrLf & Chr(0)
        fd_obj.PrintOutput = print_cmd
    End Sub

    Private Sub header_Click(sender As Object, e As EventArgs) Handles header.Click
        Dim print_cmd As String
        print_cmd = "ReaderPosition=" & Fp_num & vbCrLf
        print_cmd = print_cmd & "Job=Header" & vbCrLf
        print_cmd = print_cmd & "Message=  Harbour Gas Bar" & vbCrLf
        print_cmd = print_cmd & "  12 Example St." & vbCrLf
        print_cmd = print_cmd & "   Anytown, N S" & vbCrLf
        print_cmd = print_cmd & "   (555) 010-0199" & vbCrLf & vbCrLf
        fd_obj.PrintOutput = print_cmd
    End Sub

    ''' <summary>
    ''' Each of the sixteen handlers sets Fp_num on every CheckedChanged event without testing
    ''' Checked. It also mirrors the value in fp_label.
    ''' </summary>
    Private Sub FP_1_CheckedChanged(sender As Object, e As EventArgs) Handles FP_1.CheckedChanged
        Fp_num = "01"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_2_CheckedChanged(sender As Object, e As EventArgs) Handles fp_2.CheckedChanged
        Fp_num = "02"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_3_CheckedChanged(sender As Object, e As EventArgs) Handles fp_3.CheckedChanged
        Fp_num = "03"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_4_CheckedChanged(sender As Object, e As EventArgs) Handles fp_4.CheckedChanged
        Fp_num = "04"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_5_CheckedChanged(sender As Object, e As EventArgs) Handles fp_5.CheckedChanged
        Fp_num = "05"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_6_CheckedChanged(sender As Object, e As EventArgs) Handles fp_6.CheckedChanged
        Fp_num = "06"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_7_CheckedChanged(sender As Object, e As EventArgs) Handles fp_7.CheckedChanged
        Fp_num = "07"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_8_CheckedChanged(sender As Object, e As EventArgs) Handles fp_8.CheckedChanged
        Fp_num = "08"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_9_CheckedChanged(sender As Object, e As EventArgs) Handles fp_9.CheckedChanged
        Fp_num = "09"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_10_CheckedChanged(sender As Object, e As EventArgs) Handles fp_10.CheckedChanged
        Fp_num = "10"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_11_CheckedChanged(sender As Object, e As EventArgs) Handles fp_11.CheckedChanged
        Fp_num = "11"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_12_CheckedChanged(sender As Object, e As EventArgs) Handles fp_12.CheckedChanged
        Fp_num = "12"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_13_CheckedChanged(sender As Object, e As EventArgs) Handles fp_13.CheckedChanged
        Fp_num = "13"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_14_CheckedChanged(sender As Object, e As EventArgs) Handles fp_14.CheckedChanged
        Fp_num = "14"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_15_CheckedChanged(sender As Object, e As EventArgs) Handles fp_15.CheckedChanged
        Fp_num = "15"
        fp_label.Text = Fp_num
    End Sub

    Private Sub fp_16_CheckedChanged(sender As Object, e As EventArgs) Handles fp_16.CheckedChanged
        Fp_num = "16"
        fp_label.Text = Fp_num
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Every tick moves the transaction number by 125, for example from 10061555 to 10061680.
        trans_num = trans_num + 125
        ' Wraps at 10^9 so the value stays within nine digits and the 12-digit format never
        ' overflows.
        trans_num = trans_num Mod 1000000000
        cw_code = cw_code + 42
        ' The car wash code steps by 42 and wraps below 100000. For example, 99990 becomes 100032
        ' and then 32.
        cw_code = cw_code Mod 100000
        cw_invoice = cw_invoice + 174
        ' The invoice number steps by 174 and wraps below 10^6.
        cw_invoice = cw_invoice Mod 1000000

    End Sub
End Class
