''' <summary>
''' Edits My.Settings through the form's controls. Lengths and offsets are stored multiplied by 39.3
''' and shown divided by it to two decimals, which an unedited save writes back unchanged;
''' printer, font sizes and list choices pass through unscaled.
''' </summary>
Public Class frmSettings

    ''' <summary>
    ''' Copies each setting into its control and never writes back, so closing the form any way but
    ''' Save leaves My.Settings as it was loaded.
    ''' </summary>
    Private Sub frmSettings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        tbPrinter.Text = My.Settings.Printer
        ' Two decimals round-trip every stored whole number: 300 shows as 7.63 and saves back as
        ' CInt(7.63 * 39.3) = 300.
        tbBadgeWidth.Text = Format(My.Settings.BadgeWidth / 39.3, "0.00")
        tbBadgeHeight.Text = Format(My.Settings.BadgeHeight / 39.3, "0.00")

        ' Font sizes appear exactly as stored, with no division by 39.3, and Save copies them back
        ' the same way.
        tbNameFontSize.Text = My.Settings.NameFontSize
        cbNameFontBold.SelectedItem = My.Settings.NameBold
        cbNameFontAlignment.SelectedItem = My.Settings.NameAlignment
        ' A negative stored offset also round-trips: -12 shows as -0.31, which passes IsNumeric
        ' and saves back as -12.
        tbNameOffsetLeft.Text = Format(My.Settings.NameOffsetLeft / 39.3, "0.00")
        tbNameOffsetTop.Text = Format(My.Settings.NameOffsetTop / 39.3, "0.00")

        tbCompanyFontSize.Text = My.Settings.CompanyFontSize
        cbCompanyFontBold.SelectedItem = My.Settings.CompanyBold
        cbCompanyFontAlignment.SelectedItem = My.Settings.CompanyAlignment
        tbCompanyOffsetLeft.Text = Format(My.Settings.CompanyOffsetLeft / 39.3, "0.00")
        tbCompanyOffsetTop.Text = Format(My.Settings.CompanyOffsetTop / 39.3, "0.00")

        tbSNFontSize.Text = My.Settings.SNFontSize
        cbSNFontBold.SelectedItem = My.Settings.SNBold
        cbSNFontAlignment.SelectedItem = My.Settings.SNAlignment
        tbSNOffsetLeft.Text = Format(My.Settings.SNOffsetLeft / 39.3, "0.00")
        tbSNOffsetTop.Text = Format(My.Settings.SNOffsetTop / 39.3, "0.00")

        ' This group has an enabled choice where the other groups have a bold choice.
        cbBCEnabled.SelectedItem = My.Settings.BCEnabled
        tbBCFontSize.Text = My.Settings.BCFontSize
        cbBCFontAlignment.SelectedItem = My.Settings.BCAlignment
        tbBCOffsetLeft.Text = Format(My.Settings.BCOffsetLeft / 39.3, "0.00")
        tbBCOffsetTop.Text = Format(My.Settings.BCOffsetTop / 39.3, "0.00")

        tbEx1FontSize.Text = My.Settings.Ex1FontSize
        cbEx1FontBold.SelectedItem = My.Settings.Ex1Bold
        cbEx1FontAlignment.SelectedItem = My.Settings.Ex1Alignment
        tbEx1OffsetLeft.Text = Format(My.Settings.Ex1OffsetLeft / 39.3, "0.00")
        tbEx1OffsetTop.Text = Format(My.Settings.Ex1OffsetTop / 39.3, "0.00")

    End Sub

    ''' <summary>
    ''' Load only reads My.Settings, so closing here discards every edit without touching memory or
    ''' the file.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' Nothing is changed, in memory or in the file, until every size and offset is a number.
        For Each tb As TextBox In {tbBadgeWidth, tbBadgeHeight, tbNameFontSize, tbNameOffsetLeft, tbNameOffsetTop,
                                   tbCompanyFontSize, tbCompanyOffsetLeft, tbCompanyOffsetTop, tbSNFontSize, tbSNOffsetLeft, tbSNOffsetTop,
                                   tbBCFontSize, tbBCOffsetLeft, tbBCOffsetTop, tbEx1FontSize, tbEx1OffsetLeft, tbEx1OffsetTop}
            ' Boxes are checked in the order listed, so the first non-numeric one gets focus; the
            ' printer box and the combo boxes are not checked at all.
            If Not IsNumeric(tb.Text) Then
                MsgBox("Please enter a number.", MsgBoxStyle.Exclamation)
                tb.Focus()
                Exit Sub
            End If
        Next
        ' The printer text is the one free-text value, stored as typed with no numeric check.
        My.Settings.Printer = tbPrinter.Text
        ' CInt rounds to the nearest whole stored unit: 10.71 * 39.3 = 420.903 saves as 421, which
        ' Load shows again as 10.71.
        My.Settings.BadgeWidth = CInt(tbBadgeWidth.Text * 39.3)
        My.Settings.BadgeHeight = CInt(tbBadgeHeight.Text * 39.3)

        ' The text goes into the setting unscaled, converted implicitly to the setting's type.
        My.Settings.NameFontSize = tbNameFontSize.Text
        My.Settings.NameBold = cbNameFontBold.SelectedItem
        My.Settings.NameAlignment = cbNameFontAlignment.SelectedItem
        My.Settings.NameOffsetLeft = CInt(tbNameOffsetLeft.Text * 39.3)
        My.Settings.NameOffsetTop = CInt(tbNameOffsetTop.Text * 39.3)

        My.Settings.CompanyFontSize = tbCompanyFontSize.Text
        My.Settings.CompanyBold = cbCompanyFontBold.SelectedItem
        My.Settings.CompanyAlignment = cbCompanyFontAlignment.SelectedItem
        My.Settings.CompanyOffsetLeft = CInt(tbCompanyOffsetLeft.Text * 39.3)
        My.Settings.CompanyOffsetTop = CInt(tbCompanyOffsetTop.Text * 39.3)

        My.Settings.SNFontSize = tbSNFontSize.Text
        My.Settings.SNBold = cbSNFontBold.SelectedItem
        My.Settings.SNAlignment = cbSNFontAlignment.SelectedItem
        My.Settings.SNOffsetLeft = CInt(tbSNOffsetLeft.Text * 39.3)
        My.Settings.SNOffsetTop = CInt(tbSNOffsetTop.Text * 39.3)

        ' Each combo box value is stored as its selected item, the same value Load later hands
        ' back to SelectedItem.
        My.Settings.BCEnabled = cbBCEnabled.SelectedItem
        My.Settings.BCFontSize = tbBCFontSize.Text
        My.Settings.BCAlignment = cbBCFontAlignment.SelectedItem
        My.Settings.BCOffsetLeft = CInt(tbBCOffsetLeft.Text * 39.3)
        My.Settings.BCOffsetTop = CInt(tbBCOffsetTop.Text * 39.3)

        My.Settings.Ex1FontSize = tbEx1FontSize.Text
        My.Settings.Ex1Bold = cbEx1FontBold.SelectedItem
        My.Settings.Ex1Alignment = cbEx1FontAlignment.SelectedItem
        My.Settings.Ex1OffsetLeft = CInt(tbEx1OffsetLeft.Text * 39.3)
        My.Settings.Ex1OffsetTop = CInt(tbEx1OffsetTop.Text * 39.3)

        ' The assignments above change My.Settings only in memory; Save writes them to the
        ' settings file before the form closes.
        My.Settings.Save()
        Me.Close()
    End Sub

    ''' <summary>
    ''' These values are in stored units, not the units shown on the form: BadgeWidth 421 appears as
    ''' 10.71. They are saved and the form closes without refreshing its controls.
    ''' </summary>
    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        ' Unlike btnSave_Click, nothing here passes through the 39.3 scaling, and nothing is read
        ' from the form's controls.
        My.Settings.Printer = 1
        My.Settings.BadgeWidth = 421
        My.Settings.BadgeHeight = 300

        ' Load passes these strings to the combo boxes' SelectedItem, so they show as chosen only
        ' where a box holds a matching item.
        My.Settings.NameAlignment = "Center"
        My.Settings.NameFontSize = 25
        My.Settings.NameBold = "Yes"
        ' Offset 12 shows as 0.31, and 0.31 * 39.3 = 12.183 saves back as 12.
        My.Settings.NameOffsetLeft = 12
        ' 150 shows as 3.82, and 3.82 * 39.3 = 150.126 rounds back to 150.
        My.Settings.NameOffsetTop = 150

        My.Settings.CompanyAlignment = "Center"
        My.Settings.CompanyFontSize = 16
        My.Settings.CompanyBold = "Yes"
        My.Settings.CompanyOffsetLeft = 12
        My.Settings.CompanyOffsetTop = 200

        My.Settings.SNAlignment = "Left"
        My.Settings.SNFontSize = 10
        My.Settings.SNBold = "No"
        My.Settings.SNOffsetLeft = 20
        My.Settings.SNOffsetTop = 200

        My.Settings.BCAlignment = "Right"
        My.Settings.BCEnabled = "Yes"
        ' Font sizes such as 40 are stored and shown as the same number, since they are never
        ' scaled.
        My.Settings.BCFontSize = 40
        My.Settings.BCOffsetLeft = 20
        My.Settings.BCOffsetTop = 240

        My.Settings.Ex1Alignment = "Left"
        My.Settings.Ex1FontSize = 10
        My.Settings.Ex1Bold = "No"
        My.Settings.Ex1OffsetLeft = 20
        My.Settings.Ex1OffsetTop = 300

        My.Settings.Save()
        Me.Close()

    End Sub
End Class
