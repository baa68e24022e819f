' Switches whole groups of labels on the form between two looks: a bold font with a color from
' RBP.UHH(), or a regular font with a color from RBP.HHGM for the current _PartID. CNW first picks
' the font style and the color from styleIndex. It then uses panelIndex to choose one of three
' fixed groups of 26 labels, and it writes the font to every label in that group before writing
' the color. Groups 2 and 3 cover the same kinds of fields, and group 3 uses the controls whose
' names end in 2. The only shared state read here is _PartID, which must already hold the wanted
' part before a regular-style call.
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes a group number (1 to 3) and a style number (0 for bold, 1 for regular) and restyles
    ''' that group in place. For example, CNW(2, 0) makes the 26 serial, expiry, hazard, vendor, bin
    ''' and FSC labels bold and colors them with RBP.UHH(). CNW(3, 1) sets the matching labels
    ''' ending in 2 to regular and colors them with RBP.HHGM(_PartID). A panelIndex other than 1, 2
    ''' or 3 changes no control, although the color lookup for the style has already run by then.
    ''' </summary>
    Private Sub CNW(ByVal panelIndex As Integer, ByVal styleIndex As Integer)

        ' Declared as Object so that it can stay Nothing when styleIndex matches no case. In that
        ' case the CType(FontSty, FontStyle) casts below yield FontStyle value 0, which is
        ' Regular.
        Dim FontSty As Object = Nothing
        ' Holds the boxed color shared by every label in the chosen group. If styleIndex is
        ' neither 0 nor 1, it stays Nothing, and CType(abc, Color) then yields the default Color
        ' structure, Color.Empty, rather than a color from RBP.
        Dim abc As Object = Nothing

        ' Style and color are resolved once, before the group is chosen, so every label touched in
        ' one call gets the same style and the same color value. The RBP lookup runs at most once
        ' per call: once for styleIndex 0 or 1, and not at all for any other value.
        Select Case styleIndex
            ' Bold uses a color lookup that takes no argument, so the result does not depend on
            ' which part is loaded.
            Case 0
                FontSty = FontStyle.Bold
                abc = RBP.UHH()
            ' Regular takes its color from the current part, so _PartID is read here at call time.
            ' Changing _PartID afterwards does not recolor labels that are already set; CNW must
            ' be called again.
            Case 1
                FontSty = FontStyle.Regular
                abc = RBP.HHGM(_PartID)
        End Select

        ' Each case sets Font on all of its labels first and ForeColor second. Both lists in a
        ' case name the same 26 controls in the same order, so a label added to one list must also
        ' be added to the other to keep the group uniform.
        Select Case panelIndex

            ' Group 1 covers the part summary: name, number, standard package, bar code and MSDS
            ' part numbers, category, order and usage figures, on-hand counts and stock
            ' availability.
            Case 1
                ' New Font(prototype, style) keeps each label's own family and size and replaces
                ' its style outright rather than combining with it. Either style therefore drops
                ' any italic or underline that a label had.
                LabelPartName.Font = New Font(LabelPartName.Font, CType(FontSty, FontStyle))
                LabelPartNameData.Font = New Font(LabelPartNameData.Font, CType(FontSty, FontStyle))
                LabelPartNumber.Font = New Font(LabelPartNumber.Font, CType(FontSty, FontStyle))
                LabelPartNumberData.Font = New Font(LabelPartNumberData.Font, CType(FontSty, FontStyle))
                LabelStandardPackage.Font = New Font(LabelStandardPackage.Font, CType(FontSty, FontStyle))
                LabelStandardPackageData.Font = New Font(LabelStandardPackageData.Font, CType(FontSty, FontStyle))
                LabelBarCodeAlternatePartNumber.Font = New Font(LabelBarCodeAlternatePartNumber.Font, CType(FontSty, FontStyle))
                LabelBarCodeAlternatePartNumberData.Font = New Font(LabelBarCodeAlternatePartNumberData.Font, CType(FontSty, FontStyle))
                LabelCategoryData.Font = New Font(LabelCategoryData.Font, CType(FontSty, FontStyle))
                LabelCategory.Font = New Font(LabelCategory.Font, CType(FontSty, FontStyle))
                LabelLastAlternatePartNumberRetrievedDate.Font = New Font(LabelLastAlternatePartNumberRetrievedDate.Font, CType(FontSty, FontStyle))
                LabelLastAlternatePartNumberRetrieved.Font = New Font(LabelLastAlternatePartNumberRetrieved.Font, CType(FontSty, FontStyle))
                LabelLastMSDSRetrieved.Font = New Font(LabelLastMSDSRetrieved.Font, CType(FontSty, FontStyle))
                LabelMSDSPartNumberData.Font = New Font(LabelMSDSPartNumberData.Font, CType(FontSty, FontStyle))
                LabelFrequencyOfOrder.Font = New Font(LabelFrequencyOfOrder.Font, CType(FontSty, FontStyle))
                LabelDateLastRecieved.Font = New Font(LabelDateLastRecieved.Font, CType(FontSty, FontStyle))
                LabelAverageMonthlyUsage.Font = New Font(LabelAverageMonthlyUsage.Font, CType(FontSty, FontStyle))
                LabelDateLastUsed.Font = New Font(LabelDateLastUsed.Font, CType(FontSty, FontStyle))
                LabelAverageLeadTime.Font = New Font(LabelAverageLeadTime.Font, CType(FontSty, FontStyle))
                LabelOnOrder.Font = New Font(LabelOnOrder.Font, CType(FontSty, FontStyle))
                LabelAverageDailyUsage.Font = New Font(LabelAverageDailyUsage.Font, CType(FontSty, FontStyle))
                LabelTotalOnHand.Font = New Font(LabelTotalOnHand.Font, CType(FontSty, FontStyle))
                LabelForeCastedDaysOnHand.Font = New Font(LabelForeCastedDaysOnHand.Font, CType(FontSty, FontStyle))
                LabelBlackStockAvailable.Font = New Font(LabelBlackStockAvailable.Font, CType(FontSty, FontStyle))
                LabelInventoryAvailable.Font = New Font(LabelInventoryAvailable.Font, CType(FontSty, FontStyle))
                LabelBlackStockAvailableData.Font = New Font(LabelBlackStockAvailableData.Font, CType(FontSty, FontStyle))


                ' The color fetched above is unboxed back to Color for each assignment, and each
                ' label in group 1 receives that same value.
                LabelPartName.ForeColor = CType(abc, Color)
                LabelPartNameData.ForeColor = CType(abc, Color)
                LabelPartNumber.ForeColor = CType(abc, Color)
                LabelPartNumberData.ForeColor = CType(abc, Color)
                LabelStandardPackage.ForeColor = CType(abc, Color)
                LabelStandardPackageData.ForeColor = CType(abc, Color)
                LabelBarCodeAlternatePartNumber.ForeColor = CType(abc, Color)
                LabelBarCodeAlternatePartNumberData.ForeColor = CType(abc, Color)
                LabelCategoryData.ForeColor = CType(abc, Color)
                LabelCategory.ForeColor = CType(abc, Color)
                LabelLastAlternatePartNumberRetrievedDate.ForeColor = CType(abc, Color)
                LabelLastAlternatePartNumberRetrieved.ForeColor = CType(abc, Color)
                LabelLastMSDSRetrieved.ForeColor = CType(abc, Color)
                LabelMSDSPartNumberData.ForeColor = CType(abc, Color)
                LabelFrequencyOfOrder.ForeColor = CType(abc, Color)
                LabelDateLastRecieved.ForeColor = CType(abc, Color)
                LabelAverageMonthlyUsage.ForeColor = CType(abc, Color)
                LabelDateLastUsed.ForeColor = CType(abc, Color)
                LabelAverageLeadTime.ForeColor = CType(abc, Color)
                LabelOnOrder.ForeColor = CType(abc, Color)
                LabelAverageDailyUsage.ForeColor = CType(abc, Color)
                LabelTotalOnHand.ForeColor = CType(abc, Color)
                LabelForeCastedDaysOnHand.ForeColor = CType(abc, Color)
                LabelBlackStockAvailable.ForeColor = CType(abc, Color)
                LabelInventoryAvailable.ForeColor = CType(abc, Color)
                LabelBlackStockAvailableData.ForeColor = CType(abc, Color)


            ' Group 2 covers serial or lot number, expiration date, hazard class, vendor, rack
            ' area bin, picking instructions, job requestor, shelf life, unit of measurement,
            ' begin and end dates, and FSC labels, both the captions and their Data counterparts.
            Case 2
                ' As in group 1, only the style changes here. Each label keeps the family and size
                ' it already had, so labels of different sizes stay different sizes.
                LabelSerialLotNumber.Font = New Font(LabelSerialLotNumber.Font, CType(FontSty, FontStyle))
                LabelSerialLotNumberData.Font = New Font(LabelSerialLotNumberData.Font, CType(FontSty, FontStyle))
                LabelExpirationDateData.Font = New Font(LabelExpirationDateData.Font, CType(FontSty, FontStyle))
                LabelExpirationDate.Font = New Font(LabelExpirationDate.Font, CType(FontSty, FontStyle))
                LabelHazardClassData.Font = New Font(LabelHazardClassData.Font, CType(FontSty, FontStyle))
                LabelHazardClass.Font = New Font(LabelHazardClass.Font, CType(FontSty, FontStyle))
                LabelPartVendor.Font = New Font(LabelPartVendor.Font, CType(FontSty, FontStyle))
                LabelRackAreaBin.Font = New Font(LabelRackAreaBin.Font, CType(FontSty, FontStyle))
                LabelPickingInstructions.Font = New Font(LabelPickingInstructions.Font, CType(FontSty, FontStyle))
                LabelJobRequestor.Font = New Font(LabelJobRequestor.Font, CType(FontSty, FontStyle))
                LabelShelfLife.Font = New Font(LabelShelfLife.Font, CType(FontSty, FontStyle))
                LabelUnitOfMeasurement.Font = New Font(LabelUnitOfMeasurement.Font, CType(FontSty, FontStyle))
                LabelUnitOfMeasurementData.Font = New Font(LabelUnitOfMeasurementData.Font, CType(FontSty, FontStyle))
                LabelBeginDate.Font = New Font(LabelBeginDate.Font, CType(FontSty, FontStyle))
                LabelBeginDateData.Font = New Font(LabelBeginDateData.Font, CType(FontSty, FontStyle))
                LabelEndDate.Font = New Font(LabelEndDate.Font, CType(FontSty, FontStyle))
                LabelEndDateData.Font = New Font(LabelEndDateData.Font, CType(FontSty, FontStyle))
                LabelShelfLifeData.Font = New Font(LabelShelfLifeData.Font, CType(FontSty, FontStyle))
                LabelJobRequestorData.Font = New Font(LabelJobRequestorData.Font, CType(FontSty, FontStyle))
                LabelPickingInstructionsData.Font = New Font(LabelPickingInstructionsData.Font, CType(FontSty, FontStyle))
                LabelRackAreaBinData.Font = New Font(LabelRackAreaBinData.Font, CType(FontSty, FontStyle))
                LabelPartVendorData.Font = New Font(LabelPartVendorData.Font, CType(FontSty, FontStyle))
                LabelFSCData.Font = New Font(LabelFSCData.Font, CType(FontSty, FontStyle))
                LabelFSC.Font = New Font(LabelFSC.Font, CType(FontSty, FontStyle))
                LabelFSCDescriptionData.Font = New Font(LabelFSCDescriptionData.Font, CType(FontSty, FontStyle))
                LabelFSCDescription.Font = New Font(LabelFSCDescription.Font, CType(FontSty, FontStyle))


                ' Colors for group 2 are written only after all 26 fonts have been replaced, and
                ' they use the same single value that group 1 would have received in this call.
                LabelSerialLotNumber.ForeColor = CType(abc, Color)
                LabelSerialLotNumberData.ForeColor = CType(abc, Color)
                LabelExpirationDateData.ForeColor = CType(abc, Color)
                LabelExpirationDate.ForeColor = CType(abc, Color)
                LabelHazardClassData.ForeColor = CType(abc, Color)
                LabelHazardClass.ForeColor = CType(abc, Color)
                LabelPartVendor.ForeColor = CType(abc, Color)
                LabelRackAreaBin.ForeColor = CType(abc, Color)
                LabelPickingInstructions.ForeColor = CType(abc, Color)
                LabelJobRequestor.ForeColor = CType(abc, Color)
                LabelShelfLife.ForeColor = CType(abc, Color)
                LabelUnitOfMeasurement.ForeColor = CType(abc, Color)
                LabelUnitOfMeasurementData.ForeColor = CType(abc, Color)
                LabelBeginDate.ForeColor = CType(abc, Color)
                LabelBeginDateData.ForeColor = CType(abc, Color)
                LabelEndDate.ForeColor = CType(abc, Color)
                LabelEndDateData.ForeColor = CType(abc, Color)
                LabelShelfLifeData.ForeColor = CType(abc, Color)
                LabelJobRequestorData.ForeColor = CType(abc, Color)
                LabelPickingInstructionsData.ForeColor = CType(abc, Color)
                LabelRackAreaBinData.ForeColor = CType(abc, Color)
                LabelPartVendorData.ForeColor = CType(abc, Color)
                LabelFSCData.ForeColor = CType(abc, Color)
                LabelFSC.ForeColor = CType(abc, Color)
                LabelFSCDescriptionData.ForeColor = CType(abc, Color)
                LabelFSCDescription.ForeColor = CType(abc, Color)


            ' Group 3 covers the same 26 fields as group 2, in the same order, using the controls
            ' whose names end in 2. A label added to group 2 needs its counterpart here for the
            ' two groups to look alike.
            Case 3
                ' Calling CNW(3, s) restyles only these suffixed controls. Group 2 keeps whatever
                ' look it had, so the two groups can show different styles at once.
                LabelSerialLotNumber2.Font = New Font(LabelSerialLotNumber2.Font, CType(FontSty, FontStyle))
                LabelSerialLotNumberData2.Font = New Font(LabelSerialLotNumberData2.Font, CType(FontSty, FontStyle))
                LabelExpirationDateData2.Font = New Font(LabelExpirationDateData2.Font, CType(FontSty, FontStyle))
                LabelExpirationDate2.Font = New Font(LabelExpirationDate2.Font, CType(FontSty, FontStyle))
                LabelHazardClassData2.Font = New Font(LabelHazardClassData2.Font, CType(FontSty, FontStyle))
                LabelHazardClass2.Font = New Font(LabelHazardClass2.Font, CType(FontSty, FontStyle))
                LabelPartVendor2.Font = New Font(LabelPartVendor2.Font, CType(FontSty, FontStyle))
                LabelRackAreaBin2.Font = New Font(LabelRackAreaBin2.Font, CType(FontSty, FontStyle))
                LabelPickingInstructions2.Font = New Font(LabelPickingInstructions2.Font, CType(FontSty, FontStyle))
                LabelJobRequestor2.Font = New Font(LabelJobRequestor2.Font, CType(FontSty, FontStyle))
                LabelShelfLife2.Font = New Font(LabelShelfLife2.Font, CType(FontSty, FontStyle))
                LabelUnitOfMeasurement2.Font = New Font(LabelUnitOfMeasurement2.Font, CType(FontSty, FontStyle))
                LabelUnitOfMeasurementData2.Font = New Font(LabelUnitOfMeasurementData2.Font, CType(FontSty, FontStyle))
                LabelBeginDate2.Font = New Font(LabelBeginDate2.Font, CType(FontSty, FontStyle))
                LabelBeginDateData2.Font = New Font(LabelBeginDateData2.Font, CType(FontSty, FontStyle))
                LabelEndDate2.Font = New Font(LabelEndDate2.Font, CType(FontSty, FontStyle))
                LabelEndDateData2.Font = New Font(LabelEndDateData2.Font, CType(FontSty, FontStyle))
                LabelShelfLifeData2.Font = New Font(LabelShelfLifeData2.Font, CType(FontSty, FontStyle))
                LabelJobRequestorData2.Font = New Font(LabelJobRequestorData2.Font, CType(FontSty, FontStyle))
                LabelPickingInstructionsData2.Font = New Font(LabelPickingInstructionsData2.Font, CType(FontSty, FontStyle))
                LabelRackAreaBinData2.Font = New Font(LabelRackAreaBinData2.Font, CType(FontSty, FontStyle))
                LabelPartVendorData2.Font = New Font(LabelPartVendorData2.Font, CType(FontSty, FontStyle))
                LabelFSCData2.Font = New Font(LabelFSCData2.Font, CType(FontSty, FontStyle))
                LabelFSC2.Font = New Font(LabelFSC2.Font, CType(FontSty, FontStyle))
                LabelFSCDescriptionData2.Font = New Font(LabelFSCDescriptionData2.Font, CType(FontSty, FontStyle))
                LabelFSCDescription2.Font = New Font(LabelFSCDescription2.Font, CType(FontSty, FontStyle))


                ' The same single color goes to every label in group 3. With styleIndex 1 this is
                ' the color RBP.HHGM returned for _PartID at the time of the call.
                LabelSerialLotNumber2.ForeColor = CType(abc, Color)
                LabelSerialLotNumberData2.ForeColor = CType(abc, Color)
                LabelExpirationDateData2.ForeColor = CType(abc, Color)
                LabelExpirationDate2.ForeColor = CType(abc, Color)
                LabelHazardClassData2.ForeColor = CType(abc, Color)
                LabelHazardClass2.ForeColor = CType(abc, Color)
                LabelPartVendor2.ForeColor = CType(abc, Color)
                LabelRackAreaBin2.ForeColor = CType(abc, Color)
                LabelPickingInstructions2.ForeColor = CType(abc, Color)
                LabelJobRequestor2.ForeColor = CType(abc, Color)
                LabelShelfLife2.ForeColor = CType(abc, Color)
                LabelUnitOfMeasurement2.ForeColor = CType(abc, Color)
                LabelUnitOfMeasurementData2.ForeColor = CType(abc, Color)
                LabelBeginDate2.ForeColor = CType(abc, Color)
                LabelBeginDateData2.ForeColor = CType(abc, Color)
                LabelEndDate2.ForeColor = CType(abc, Color)
                LabelEndDateData2.ForeColor = CType(abc, Color)
                LabelShelfLifeData2.ForeColor = CType(abc, Color)
                LabelJobRequestorData2.ForeColor = CType(abc, Color)
                LabelPickingInstructionsData2.ForeColor = CType(abc, Color)
                LabelRackAreaBinData2.ForeColor = CType(abc, Color)
                LabelPartVendorData2.ForeColor = CType(abc, Color)
                LabelFSCData2.ForeColor = CType(abc, Color)
                LabelFSC2.ForeColor = CType(abc, Color)
                LabelFSCDescriptionData2.ForeColor = CType(abc, Color)
                LabelFSCDescription2.ForeColor = CType(abc, Color)

        End Select

    End Sub

End Class
