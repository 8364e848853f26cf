' Drives the form as the program joins it: Show runs Load, which creates the Fuel Direct stand-in
' from stubs/ that the build copies beside the tests.
Public Class WindowJobs
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new WindowJobs for each test, so every test starts with its own form and its
    ''' own counters.
    ''' </summary>
    Private ReadOnly form As New zendador()

    Public Sub New()
        ' Each test reads fd_obj, so the form has to be shown here, before any test body runs.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after each test, which closes that test's form.
        form.Close()
    End Sub

    Private Function Find(name As String) As Control
        ' Searching with True also looks inside nested containers; if no control has the name, the
        ' (0) index throws.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Click(name As String)
        CType(Find(name), Button).PerformClick()
    End Sub

    ''' <summary>Pumps messages until the form's one-second timer has ticked once.</summary>
    Private Sub WaitForTick()
        ' A tick is detected only as a change in trans_num, so anything else that changed it would
        ' also end the wait.
        Dim before = form.trans_num
        ' The five-second cap keeps a timer that never ticks from hanging the test; the asserts
        ' that follow then fail instead.
        Dim until = DateTime.Now.AddSeconds(5)
        While form.trans_num = before AndAlso DateTime.Now < until
            ' DoEvents lets the form's timer message be handled on this thread.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Clicks Receipt and checks that it carries the three counters as they are now, padded.</summary>
    Private Sub CheckReceiptNumbers()
        ' The counters are read before the click because the receipt is built from their values at
        ' that moment.
        Dim trans = form.trans_num, code = form.cw_code, invoice = form.cw_invoice
        Click("receipt")
        Dim sent As String = form.fd_obj.PrintOutput
        ' D12 pads the number, so 125 appears as 000000000125.
        Assert.Contains("Tran# :" & trans.ToString("D12") & vbCrLf, sent)
        Assert.Contains("**   " & code.ToString("D5") & "    **", sent)
        Assert.Contains("INVOICE #    " & invoice.ToString("D7") & vbCrLf, sent)
    End Sub

    <Fact>
    Public Sub LoadCreatesFuelDirectAtPositionOne()
        Assert.Equal("FuelDirect.Application", form.fd_obj.GetType().FullName)
        Assert.Equal("01", form.Fp_num)
        Assert.Equal("01", Find("fp_label").Text)
    End Sub

    <Fact>
    Public Sub VisableShowsFuelDirect()
        Click("show_fd")
        Assert.Equal("Visible" & vbCrLf & Chr(0), form.fd_obj.WindowControl)
    End Sub

    <Fact>
    Public Sub HideHidesFuelDirect()
        Click("hide_fd")
        Assert.Equal("Hide" & vbCrLf & Chr(0), form.fd_obj.WindowControl)
    End Sub

    <Fact>
    Public Sub PositionGoesToLabelAndNextJob()
        For Each position In {"7", "12"}
            CType(Find("fp_" & position), RadioButton).Checked = True
            Dim number = position.PadLeft(2, "0"c)
            Assert.Equal(number, Find("fp_label").Text)
            Click("header")
            ' StartsWith is used because the header text follows the position line.
            Assert.StartsWith("ReaderPosition=" & number & vbCrLf, form.fd_obj.PrintOutput)
        Next
    End Sub

    <Fact>
    Public Sub HeaderSendsHeaderJob()
        Click("header")
        Assert.Equal("ReaderPosition=01" & vbCrLf & "Job=Header" & vbCrLf &
                     "Message=  Harbour Gas Bar" & vbCrLf & "  12 Example St." & vbCrLf &
                     "   Anytown, N S" & vbCrLf & "   (555) 010-0199" & vbCrLf & vbCrLf, form.fd_obj.PrintOutput)
    End Sub

    <Fact>
    Public Sub FooterSendsFooterJob()
        Click("Footer")
        Assert.Equal("ReaderPosition=01" & vbCrLf & "Job=Footer" & vbCrLf &
                     "Message=     CUSTOMER COPY" & vbCrLf & vbCrLf & "          THANK YOU" & vbCrLf &
                     "HAVE A NICE DAY !!!" & vbCrLf & "     R123456789" & vbCrLf & vbCrLf & Chr(0), form.fd_obj.PrintOutput)
    End Sub

    <Fact>
    Public Sub ReceiptSendsAndPreviewsReceipt()
        CheckReceiptNumbers()
        Assert.Equal("ReaderPosition=01" & vbCrLf & "Job=Receipt" & vbCrLf & "Message=" & Find("receipt_Label").Text,
                     form.fd_obj.PrintOutput)
    End Sub

    <Fact>
    Public Sub TimerAdvancesAndWrapsNumbers()
        Dim trans = form.trans_num, code = form.cw_code, invoice = form.cw_invoice
        WaitForTick()
        ' One tick is expected to add 125, 42 and 174 to the three counters.
        Assert.Equal(trans + 125, form.trans_num)
        Assert.Equal(code + 42, form.cw_code)
        Assert.Equal(invoice + 174, form.cw_invoice)
        CheckReceiptNumbers()

        form.trans_num = 999999900
        form.cw_code = 99990
        form.cw_invoice = 999900
        WaitForTick()
        ' The counters are expected to wrap: 999999900 + 125 comes back as 25, 99990 + 42 as 32,
        ' and 999900 + 174 as 74.
        Assert.Equal(25, form.trans_num)
        Assert.Equal(32, form.cw_code)
        Assert.Equal(74, form.cw_invoice)
        CheckReceiptNumbers()
    End Sub
End Class
