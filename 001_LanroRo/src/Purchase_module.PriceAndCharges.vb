Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

Partial Module Purchase_module

    Public Sub regexQty()
        Try
            ' The pattern matches any character that is not a digit, so a decimal point or sign
            ' also triggers the warning. Empty text never matches, so Remove always has at least
            ' one character to drop.
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_purchase1.txtqty.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.txtqty.Text = frmMain.Uc_purchase1.txtqty.Text.Remove(frmMain.Uc_purchase1.txtqty.Text.Length - 1)
            Else
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub regexDiscount()
        Try
            ' Digits, commas, periods and carets pass this class. On any other character the field
            ' ends up as "0", not just trimmed.
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_purchase1.txtdisc.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.txtdisc.Text = frmMain.Uc_purchase1.txtdisc.Text.Remove(frmMain.Uc_purchase1.txtdisc.Text.Length - 1)
                frmMain.Uc_purchase1.txtdisc.Text = "0"
            Else
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub regexPrice()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_purchase1.txtprc.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.txtprc.Text = frmMain.Uc_purchase1.txtprc.Text.Remove(frmMain.Uc_purchase1.txtprc.Text.Length - 1)
                frmMain.Uc_purchase1.txtprc.Text = "0"
            Else
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub setGroupWisePrice()
        ' Blank fields become "0" first so CDbl below does not throw. This routine has no Try, so
        ' other non-numeric text raises to the caller.
        If frmMain.Uc_purchase1.txtselprc.Text = "" Then
            frmMain.Uc_purchase1.txtselprc.Text = "0"
        End If
        If frmMain.Uc_purchase1.txtprc.Text = "" Then
            frmMain.Uc_purchase1.txtprc.Text = "0"
        End If
        ' Profit is selling price minus purchase price, for example 120 - 100 gives 20.
        frmMain.Uc_purchase1.txtprofit.Text = CDbl(frmMain.Uc_purchase1.txtselprc.Text) - CDbl(frmMain.Uc_purchase1.txtprc.Text)

        ' A group price is overwritten only when it is empty or exactly "0", so a price already
        ' set for a group is kept. Text such as "0.00" counts as set.
        If frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpA.Text = "" Or frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpA.Text = "0" Then
            frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpA.Text = frmMain.Uc_purchase1.txtselprc.Text
        End If
        If frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = "" Or frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = "0" Then
            frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = frmMain.Uc_purchase1.txtselprc.Text
        End If
        If frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = "" Or frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = "0" Then
            frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = frmMain.Uc_purchase1.txtselprc.Text
        End If
    End Sub
    Public Sub priceChange()
        Try
            ' An empty quantity defaults to 1, so a line with a price but no quantity is costed
            ' for one unit.
            If frmMain.Uc_purchase1.txtqty.Text = "" Then
                frmMain.Uc_purchase1.txtqty.Text = "1"
            End If
            If frmMain.Uc_purchase1.txtprc.Text = "" Then
                frmMain.Uc_purchase1.txtprc.Text = "0"
            ElseIf frmMain.Uc_purchase1.txtprc.Text <> "0" Or frmMain.Uc_purchase1.txtprc.Text <> "0.00" Then
                ErrorProvClear()
            End If
            frmMain.Uc_purchase1.txtprc.Text = Format(CDbl(frmMain.Uc_purchase1.txtprc.Text), "0.00")
            ' The line total is quantity times the two-decimal price, for example 3 x 12.50 =
            ' 37.5. It is written unformatted, and formatPrice later turns it into "37.50".
            Dim totprice As Double = CDbl(frmMain.Uc_purchase1.txtqty.Text) * CDbl(frmMain.Uc_purchase1.txtprc.Text)
            frmMain.Uc_purchase1.txtprice.Text = totprice
        Catch ex As Exception

        End Try
    End Sub
    Public Sub formatPrice()
        Try
            ' The "0.00" pattern rounds to two decimals, so 37.456 shows as "37.46".
            frmMain.Uc_purchase1.txtprice.Text = Format(CDbl(frmMain.Uc_purchase1.txtprice.Text), "0.00")
        Catch ex As Exception

        End Try
    End Sub
    Public Sub regexOtherCharges()
        Try
            ' Same character rule as the discount and price fields. A rejected entry resets the
            ' charge to "0".
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_purchase1.txtother.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.txtother.Text = frmMain.Uc_purchase1.txtother.Text.Remove(frmMain.Uc_purchase1.txtother.Text.Length - 1)
                frmMain.Uc_purchase1.txtother.Text = "0"
            Else
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub dgdel()
        ' An empty grid only shows a prompt, and no row is removed.
        If Not (frmMain.Uc_purchase1.dgvbill.RowCount < 1) Then
            Try
                Dim row As Object
                For Each row In frmMain.Uc_purchase1.dgvbill.SelectedRows
                    frmMain.Uc_purchase1.dgvbill.Rows.Remove(row)
                Next
                sn = 0
                ' The remaining rows get serial numbers again from 1 in grid order. Deleting row 2
                ' of four leaves serials 1, 2, 3. calculationForTotal runs only after this
                ' renumbering.
                For i As Integer = 0 To frmMain.Uc_purchase1.dgvbill.Rows.Count - 1 'fixing SNo.
                    sn += 1
                    frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("sno").Value = sn

                Next
                calculationForTotal()

            Catch ex As Exception

            End Try
        Else
            MessageBox.Show("Enter item details.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    Public Sub addOtherCharges()
        Try
            ' Val reads the leading number and gives 0 for text it cannot read, so blank fields
            ' add nothing. Each call adds the charge again to the current grand total, so 500 plus
            ' 25 gives 525.
            frmMain.Uc_purchase1.txtgrndtot.Text = Val(frmMain.Uc_purchase1.txtgrndtot.Text) + Val(frmMain.Uc_purchase1.txtother.Text)
        Catch ex As Exception

        End Try
    End Sub
    Public Sub fillCategory()
        Try
            frmMain.Uc_purchase1.cmb_category.Items.Clear()
            ' The two fixed entries always take indexes 0 and 1, and categories start at index 2.
            frmMain.Uc_purchase1.cmb_category.Items.Add("--select--")
            frmMain.Uc_purchase1.cmb_category.Items.Add("Add Category")
            ' Distinct categories of the items whose company matches the saved selected company.
            Dim ie As IEnumerable(Of Object) = From txt As DataRow In frmMain.dtitemdetail.Rows
                                               Where txt("cmpny_name") = My.Settings.company_selected
                                               Select txt("category")
                                               Distinct
            For Each value As Object In ie
                ' Empty categories are skipped. A database null also gives an empty string from
                ' ToString, so it is skipped too.
                If value.ToString = "" Then
                Else
                    frmMain.Uc_purchase1.cmb_category.Items.Add(value.ToString)
                End If
            Next
            frmMain.Uc_purchase1.cmb_category.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    Public Sub checkingInGrpwisePrice()
        Try
            ' Only the group B and C fields are checked here. The panel closes only when both hold
            ' text.
            If frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = "" Or frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = "" Then
                MessageBox.Show("Enter Price detail.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                MessageBox.Show("Item price has been Set For different customers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                frmMain.Uc_purchase1.Uc_customerGroupAdd1.Hide()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub clickToSetPrice()
        Try
            ' The group panel opens only once a non-zero selling price exists, because
            ' setGroupWisePrice copies that price into empty group fields.
            If frmMain.Uc_purchase1.txtselprc.Text = "" Or frmMain.Uc_purchase1.txtselprc.Text = "0" Then
                MessageBox.Show("Enter Price detail.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                setGroupWisePrice()
                frmMain.Uc_purchase1.Uc_customerGroupAdd1.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub cancl()
        ' Closes the group price panel without checking or clearing its fields.
        frmMain.Uc_purchase1.Uc_customerGroupAdd1.Hide()
    End Sub
End Module
