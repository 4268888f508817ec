' The bank report (frmBank) on the database stand-in.
Public Class BankTests

    ' Property 1: account opened 01/01/2025 with 1,000; a February deposit of 500; in March two
    ' deposits (entered out of date order), an expense paid by cheque and one paid in cash.
    Private Shared Sub Hachen()
        BsisNetunimChadash()
        Variables.NechesIdChoose = 1
        Sql("INSERT INTO tblVcheshbon (NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum) VALUES (1,1000,@p0,'12','345','6789')", #1/1/2025#)
        Sql("INSERT INTO tblDayarim (NechesId,DiraNum,Lname) VALUES (1,1,'כהן')")
        Dim Takbul = Sub(dte As Date, strOfen As String, dblSchum As Double) Sql("INSERT INTO tblTakbulim (NechesId,DayarId,Tdate,Pdate,SugTakbul,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Schum) VALUES (1,1,@p0,@p0,'ועד בית','',@p1,'','','','',@p2)", dte, strOfen, dblSchum)
        Dim Hotzaa = Sub(dte As Date, strOfen As String, dblSchum As Double) Sql("INSERT INTO tblHotzaot (NechesId,Hdate,Pdate,SugHotzaa,Perut,Sapak,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Kabala,Schum) VALUES (1,@p0,@p0,'שונות','','חשמל',@p1,'77','','','','',@p2)", dte, strOfen, dblSchum)
        Takbul(#2/15/2025#, "מזומן", 500)
        Takbul(#3/10/2025#, "המחאה", 100)
        Takbul(#3/1/2025#, "מזומן", 250)
        Hotzaa(#3/5/2025#, "המחאה", 50)
        Hotzaa(#3/7/2025#, "מזומן", 30)
    End Sub

    ' The balances of the grid's rows, after the period is chosen and shown by the form's handler.
    Private Shared Function Yitrot(ByVal dteMe As Date, ByVal dteAd As Date) As Double()
        Using frm As New frmBank
            frm.Show()
            frm.txtFrom.Value = dteMe
            frm.txtTo.Value = dteAd
            Kra(frm, "btnShow_Click", Nothing, EventArgs.Empty)
            Assert.Equal("יתרת פתיחה", frm.dtgBankSikum.Rows(0).Cells("Meet").Value)
            Return frm.dtgBankSikum.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells("Balanace").Value)).ToArray()
        End Using
    End Function

    ' March opens with 1,000 + 500 and runs in date order; the cash expense is not from the bank.
    <Fact>
    Public Sub YitraMitztaberet()
        Hachen()
        Assert.Equal({1500.0, 1750.0, 1700.0, 1800.0}, Yitrot(#3/1/2025#, #3/31/2025#))
    End Sub

End Class
