Imports Xunit

''' <summary>frm_menu, the hub: each mode of MDIParent1, the rate book, and back.</summary>
Public Class MenuTests

    <Fact>
    Public Sub TheMenuOpensMDIParent1InEachModeAndTheRateBook()
        Using program As New TestProgram()
            program.AddDealer()
            ' The menu is the My.Forms default instance, the one the program's own buttons act on,
            ' so clicking its mode buttons opens the real MDIParent1.
            Dim menu As frm_menu = Global.MelreRia.My.MyProject.Forms.frm_menu
            menu.Show()
            For Each mode As String In {"btn_Subsidy", "btn_Quotation", "btn_Retail", "btn_PurChallan", "btn_ExtraRcpt", "btn_Voucher", "btn_Reports"}
                Dim button As Button = FormDriver.Find(Of Button)(menu, mode)
                button.PerformClick()
                ' Single fails if the previous mode's MDIParent1 is still open, so each pass also
                ' proves that the earlier Close went through.
                Dim mdi As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().Single()
                Assert.True(mdi.Visible, mode)
                Assert.False(menu.Visible)
                Assert.Equal(button.Text, mdi.lblTitle.Text)
                Assert.Equal("Test Dealer", mdi.cmbDealer.Text)
                mdi.Close()
                ' Closing MDIParent1 must show the hidden menu again. The mode's button name is
                ' passed as the failure message.
                Assert.True(menu.Visible, mode)
            Next
            FormDriver.Find(Of Button)(menu, "btn_Rates").PerformClick()
            Dim rates As frm_rate = Application.OpenForms.OfType(Of frm_rate)().Single()
            Assert.True(rates.Visible)
            rates.Close()
            Assert.True(menu.Visible)
            ' Opening seven modes and the rate book must not raise a single message box.
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TheUnitConverterOfMDIParent1ConvertsLengthsAndAreas()
        Using program As New TestProgram()
            program.AddDealer()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            Dim results As String() = Nothing
            FormDriver.WhileShown(Of frm_unitconverter)(AddressOf mdi.Btn_UnitConverter.PerformClick,
                Sub(converter)
                    converter.txt_Len.Text = "100"
                    converter.txt_Area.Text = "2"
                    converter.cmb_AreaTo.SelectedIndex = 3
                    ' Both results are read inside the callback, while the converter is still
                    ' shown.
                    results = {converter.txt_LenResult.Text, converter.txt_AreaResult.Text}
                End Sub)
            ' 100 m in feet; 2 acres in gunthas.
            Assert.Equal({"328.084", "80"}, results)
        End Using
    End Sub
End Class
