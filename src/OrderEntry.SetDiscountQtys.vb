Option Explicit On

Imports System
Imports System.Data
Imports System.Drawing
Imports System.Math
Imports System.Windows.Forms
Imports Microsoft.ReportingServices
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.ApplicationServices

Partial Public Class OrderEntry
	Inherits System.Windows.Forms.Form

#Region " Form Level Declares "

#End Region

#Region " Form Level Functions "

	''' <summary>
	''' Recalculates quantity-discount pricing for the lines of the invoice whose number is in
	''' C_invnoTextBox, driven by the argument. "Empty" rebuilds vp_DiscQtyTotals as a list of the
	''' distinct discount IDs (c_discid3) on qualifying lines, each with a zero total. "Total" fills
	''' in each ID's summed quantity, then prices each qualifying line from its tier table using its
	''' group's total. "Total" only sees IDs that "Empty" collected, so "Empty" must run first for
	''' the same invoice. "ShipMent" instead prices each line from its own quantity and rewrites
	''' every non-deleted line. Any other argument does nothing.
	''' </summary>
	Private Sub SetDiscountQtys(ByVal vp_SetWhat As String)
		Select Case vp_SetWhat
			Case "Empty"
				Dim v_DetailsTable As DataTable
				Dim v_DiscountID As String
				Dim v_NewID As String
				Dim v_NewIDOK As Boolean

				' Only this branch clears the flag and the list; the other branches only ever set
				' vp_DiscPriceChg to True.
				vp_DiscPriceChg = False
				' The list is packed from slot 0, so the first empty ID marks its end and every
				' later search stops there.
				For i As Integer = 0 To 99
					vp_DiscQtyTotals(0, i) = ""
					vp_DiscQtyTotals(1, i) = ""
				Next

				v_DetailsTable = OrdersDataSet.Details
				v_DiscountID = ""
				v_NewID = ""
				v_NewIDOK = False
				v_DiscountID = Trim(C_invnoTextBox.Text)

				For Each TransDetailRow In v_DetailsTable.Rows
					' A line qualifies when it is on this invoice, its status is not "D",
					' discounting is on, it has a discount ID, its class is not "Misc", c_discid1
					' and c_discid2 are "Y" and c_discid4 is "N". The plain And operators evaluate
					' every one of these terms for each row.
					If TransDetailRow.c_invno = v_DiscountID And
					   TransDetailRow.c_statcode <> "D" And TransDetailRow.c_discounton And
					   Not ValidationUtilities.f_IsStringEmpty(TransDetailRow.c_discid3) And
					   Not (Trim(TransDetailRow.c_class) = "Misc") AndAlso
					   ((TransDetailRow.c_discid1 = "Y" And TransDetailRow.c_discid2 = "Y") And TransDetailRow.c_discid4 = "N") Then

						v_NewID = Trim(TransDetailRow.c_discid3)
						v_NewIDOK = True
						'-- See if this is an existing ID
						For j As Integer = 0 To 99
							' Because the list has no gaps, reaching an empty slot proves the ID
							' is new.
							If ValidationUtilities.f_IsStringEmpty(vp_DiscQtyTotals(0, j)) Then
								Exit For
							End If
							If vp_DiscQtyTotals(0, j) = v_NewID Then
								v_NewIDOK = False
								Exit For
							End If
						Next

						'-- Add it if it does not exist
						If v_NewIDOK Then
							' The ID goes into the first empty slot; if all 100 slots are filled
							' it is not added, and "Total" then leaves that group's lines
							' unpriced.
							For j As Integer = 0 To 99
								If ValidationUtilities.f_IsStringEmpty(vp_DiscQtyTotals(0, j)) Then
									vp_DiscQtyTotals(0, j) = v_NewID
									vp_DiscQtyTotals(1, j) = "0.00"
									Exit For
								End If
							Next
						End If
					End If
				Next
			Case "Total"
				Dim v_DetailsTable As DataTable = OrdersDataSet.Details
				Dim v_DiscountID As String = ""
				Dim v_NewID As String = ""
				Dim v_RowQty As Decimal = 0
				Dim v_DiscountShipped As Decimal = 0
				Dim v_DiscountBackOrd As Decimal = 0
				Dim v_DiscountQty As Decimal = 0
				Dim v_UnitPrice As Decimal = 0
				Dim v_ExtendePrice As Decimal = 0
				Dim v_NewIDOK As Boolean = False
				Dim v_QtyTotal As Decimal = 0
				Dim v_DiscountAmt As Decimal = 0
				Dim v_ExtendedCost As Decimal = 0
				Dim v_Footage As Decimal = 0
				Dim v_SubTotal As Decimal = 0
				Dim v_LineQty As Decimal = 0

				v_DiscountID = Trim(C_invnoTextBox.Text)
				' For each collected ID, sums the quantities of the qualifying lines whose trimmed
				' c_discid3 matches it.
				For j As Integer = 0 To 99
					If ValidationUtilities.f_IsStringEmpty(vp_DiscQtyTotals(0, j)) Then
						Exit For
					End If
					v_NewID = Trim(vp_DiscQtyTotals(0, j))
					v_DiscountQty = 0
					For Each TransDetailRow In v_DetailsTable.Rows
						'-- Find the totals for the orders for this discount ID
						If TransDetailRow.c_invno = v_DiscountID And
						   TransDetailRow.c_statcode <> "D" And TransDetailRow.c_discounton And
						   Trim(TransDetailRow.c_discid3) = v_NewID And
						   Not (Trim(TransDetailRow.c_class) = "Misc") AndAlso
						   ((TransDetailRow.c_discid1 = "Y" And TransDetailRow.c_discid2 = "Y") And TransDetailRow.c_discid4 = "N") Then
							' TryParse leaves 0 when the text does not parse, so such a line adds
							' nothing to the total.
							Decimal.TryParse(CStr(TransDetailRow.c_qtyord), v_RowQty)

							'TransDetailRow.c_discid5 - Is a flag to indicate that it was post shipment - the user
							'posted shipment thru Freight
							If vp_PostShipment2 And Not TransDetailRow.c_discid5 Then
								Decimal.TryParse(CStr(TransDetailRow.c_qtyship), v_DiscountShipped)
								Decimal.TryParse(CStr(TransDetailRow.c_qtyback), v_DiscountBackOrd)
								v_RowQty = v_DiscountShipped + v_DiscountBackOrd
							End If
							v_DiscountQty = v_DiscountQty + v_RowQty
						End If
					Next
					' Stored as N2 text, for example 1234.5 becomes "1,234.50"; the
					' Decimal.TryParse below accepts the group separator when reading it back.
					vp_DiscQtyTotals(1, j) = v_DiscountQty.ToString("N2")
				Next

				'-- Get qty breaks and prices and set any prices that need adjustment
				For Each TransDetailRow In v_DetailsTable.Rows
					' This filter does not require a discount ID, but a line whose ID is not in
					' the list never sets v_NewIDOK and is left as it is.
					If TransDetailRow.c_statcode <> "D" And Not (Trim(TransDetailRow.c_class) = "Misc") And
					   TransDetailRow.c_invno = v_DiscountID And
					   TransDetailRow.c_discounton AndAlso
					   ((TransDetailRow.c_discid1 = "Y" And TransDetailRow.c_discid2 = "Y") And TransDetailRow.c_discid4 = "N") Then

						v_NewID = Trim(TransDetailRow.c_discid3)
						' The current unit price is kept in v_ExtendePrice as the baseline for
						' detecting a change.
						Decimal.TryParse(CStr(TransDetailRow.c_funitprice), v_ExtendePrice)
						Decimal.TryParse(CStr(TransDetailRow.c_funitprice), v_UnitPrice)
						Decimal.TryParse(CStr(TransDetailRow.c_discamt), v_DiscountAmt)
						Decimal.TryParse(CStr(TransDetailRow.c_footage), v_Footage)
						Decimal.TryParse(CStr(TransDetailRow.c_qtyord), v_LineQty)
						' The line's own quantity switches to shipped only, while its group total
						' also counted back orders.
						If vp_PostShipment2 Then
							Decimal.TryParse(CStr(TransDetailRow.c_qtyship), v_LineQty)
						End If
						' Slot 0 holds the regular price and slots 1 to 5 the tier prices, with
						' thresholds in v_OrderQty(1..5). A threshold that does not parse as
						' Short, such as "10.00", becomes 0 and ends the tier climb at that level.
						Decimal.TryParse(CStr(TransDetailRow.c_runitprice), v_OrderPrice(0))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice1), v_OrderPrice(1))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice2), v_OrderPrice(2))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice3), v_OrderPrice(3))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice4), v_OrderPrice(4))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice5), v_OrderPrice(5))
						Short.TryParse(CStr(TransDetailRow.c_aqty1), v_OrderQty(1))
						Short.TryParse(CStr(TransDetailRow.c_aqty2), v_OrderQty(2))
						Short.TryParse(CStr(TransDetailRow.c_aqty3), v_OrderQty(3))
						Short.TryParse(CStr(TransDetailRow.c_aqty4), v_OrderQty(4))
						Short.TryParse(CStr(TransDetailRow.c_aqty5), v_OrderQty(5))
						v_NewIDOK = False

						'-- Find the qty total for the discount ID used in this line and use it to determine the 
						'-- correct discount price if the discount is entered.
						For i As Integer = 0 To 99
							If Not ValidationUtilities.f_IsStringEmpty(vp_DiscQtyTotals(0, i)) AndAlso
							   vp_DiscQtyTotals(0, i) = v_NewID Then
								Decimal.TryParse(vp_DiscQtyTotals(1, i), v_QtyTotal)
								v_NewIDOK = True
								Exit For
							End If
						Next

						If v_NewIDOK Then
							'-- Check to see if this is the correct discount
							If v_QtyTotal < v_OrderQty(1) Then v_UnitPrice = v_OrderPrice(0)
							If v_QtyTotal >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
								v_UnitPrice = v_OrderPrice(1)
								If v_QtyTotal >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
									v_UnitPrice = v_OrderPrice(2)
									If v_QtyTotal >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
										v_UnitPrice = v_OrderPrice(3)
										If v_QtyTotal >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
											v_UnitPrice = v_OrderPrice(4)
											If v_QtyTotal >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
												v_UnitPrice = v_OrderPrice(5)
											End If
										End If
									End If
								End If
							End If
							' Rows already at their tier price are not rewritten. Otherwise
							' discount = regular minus tier price, extended = footage × price,
							' subtotal = quantity × extended: footage 2, price 4.00, quantity 30
							' gives 8.00 and 240.00.
							If Not (v_ExtendePrice = v_UnitPrice) Then
								v_DiscountAmt = v_OrderPrice(0) - v_UnitPrice
								v_ExtendedCost = v_Footage * v_UnitPrice
								v_SubTotal = v_LineQty * v_ExtendedCost
								TransDetailRow.c_discamt = v_DiscountAmt.ToString("N2")
								TransDetailRow.c_funitprice = v_UnitPrice.ToString("N2")
								TransDetailRow.c_totprice = v_ExtendedCost.ToString("N2")
								TransDetailRow.c_subtotal = v_SubTotal.ToString("N2")
								vp_DiscPriceChg = True
							End If
						End If
					End If
				Next
			Case "ShipMent"
				Dim v_DetailsTable As DataTable = OrdersDataSet.Details
				Dim v_DiscountID As String = ""
				Dim v_NewPrice As Decimal = 0
				Dim v_UnitPrice As Decimal = 0
				'-- v_DiscNet = Actual qty of regular price in price breaks to get the price or Unit Price of 
				'-- whats wanted.
				Dim v_DiscNet As Decimal = 0
				Dim v_DiscountAmt As Decimal = 0
				Dim v_TotalPrice As Decimal = 0
				Dim v_Footage As Decimal = 0
				Dim v_SubTotal As Decimal = 0
				Dim v_LineQty As Decimal = 0

				v_DiscountID = Trim(C_invnoTextBox.Text)
				For Each TransDetailRow In v_DetailsTable.Rows
					' Every non-deleted line on the invoice is rewritten below, whether or not its
					' price changed, and the flag is always set for it.
					If TransDetailRow.c_statcode <> "D" And TransDetailRow.c_invno = v_DiscountID Then

						'-- Alway look for the lowest price break
						Decimal.TryParse(CStr(TransDetailRow.c_funitprice), v_UnitPrice)
						Decimal.TryParse(CStr(TransDetailRow.c_funitprice), v_NewPrice)
						Decimal.TryParse(CStr(TransDetailRow.c_discamt), v_DiscountAmt)
						Decimal.TryParse(CStr(TransDetailRow.c_footage), v_Footage)
						Decimal.TryParse(CStr(TransDetailRow.c_qtyord), v_LineQty)
						' The tier is picked from this line's own quantity, not its group's total,
						' using shipped quantity once shipment is posted.
						Decimal.TryParse(CStr(TransDetailRow.c_qtyord), v_DiscNet)
						If vp_PostShipment2 Then
							Decimal.TryParse(CStr(TransDetailRow.c_qtyship), v_DiscNet)
							Decimal.TryParse(CStr(TransDetailRow.c_qtyship), v_LineQty)
						End If
						Decimal.TryParse(CStr(TransDetailRow.c_runitprice), v_OrderPrice(0))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice1), v_OrderPrice(1))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice2), v_OrderPrice(2))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice3), v_OrderPrice(3))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice4), v_OrderPrice(4))
						Decimal.TryParse(CStr(TransDetailRow.c_aprice5), v_OrderPrice(5))
						Short.TryParse(CStr(TransDetailRow.c_aqty1), v_OrderQty(1))
						Short.TryParse(CStr(TransDetailRow.c_aqty2), v_OrderQty(2))
						Short.TryParse(CStr(TransDetailRow.c_aqty3), v_OrderQty(3))
						Short.TryParse(CStr(TransDetailRow.c_aqty4), v_OrderQty(4))
						Short.TryParse(CStr(TransDetailRow.c_aqty5), v_OrderQty(5))

						' Only lines with c_discid4 "N", discounting on and a class other than
						' "Misc" are repriced; c_discid1 and c_discid2 are not checked here. Other
						' lines keep their current price and discount amount.
						If TransDetailRow.c_discid4 = "N" And TransDetailRow.c_discounton And
						   Not (Trim(TransDetailRow.c_class) = "Misc") Then

							If v_DiscNet < v_OrderQty(1) Then v_NewPrice = v_OrderPrice(0)
							If v_DiscNet >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
								v_NewPrice = v_OrderPrice(1)
								If v_DiscNet >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
									v_NewPrice = v_OrderPrice(2)
									If v_DiscNet >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
										v_NewPrice = v_OrderPrice(3)
										If v_DiscNet >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
											v_NewPrice = v_OrderPrice(4)
											If v_DiscNet >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
												v_NewPrice = v_OrderPrice(5)
											End If
										End If
									End If
								End If
							End If
							' With regular price 5.00 and tier price 4.00, the stored discount
							' amount is 1.00.
							v_DiscountAmt = v_OrderPrice(0) - v_NewPrice
						End If
						' Totals are rebuilt for every matched line, so a line skipped above still
						' has its extended price and subtotal recomputed from its current price
						' and quantity.
						v_TotalPrice = v_Footage * v_NewPrice
						v_SubTotal = v_LineQty * v_TotalPrice
						TransDetailRow.c_discamt = v_DiscountAmt.ToString("N2")
						TransDetailRow.c_funitprice = v_NewPrice.ToString("N2")
						TransDetailRow.c_totprice = v_TotalPrice.ToString("N2")
						TransDetailRow.c_subtotal = v_SubTotal.ToString("N2")
						vp_DiscPriceChg = True
					End If
				Next
		End Select

	End Sub
#End Region

#Region " Form Level Events "

#End Region

End Class
