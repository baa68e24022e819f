' A Windows Forms dialog's partial class handles recipe menu commands, hover tips, context-menu
' placement and the styling of numbered flavor labels. Opening a recipe may write two INI files
' and closes the user, admin and edit sessions. It then picks window and caption styles from the
' form's flags and the vertical DPI, and builds the title label text. After that it checks screen
' size against drawer settings and shows up to two preview dialogs. Most other handlers toggle
' controls or tooltips, and QualiyFlavorControl restyles one flavor control plus four related
' labels. Every threshold, key and style value comes from RecipeNumbers or RecipeStrings lookups
' rather than literals; the instance flags (WMA, UNA, IFA, LOA and others) are shared between
' these handlers.
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

#Region "Menu Controls"

    Private Sub OpenRecipeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stays 0 whenever IIA is true, because only the Not IIA branch measures DPI. The later
        ' drawer threshold test then compares 0 against its lookup.
        Dim twipsPerPixelY As Single = 0
        Dim fileName As String = RecipeStrings.GetText(53325)
        ' FLA is read without Me here and again below. It gates both the INI writes and the later
        ' label text.
        If Not FLA Then
            If Me.WMA Then
                ' Both INI paths share the branch folder and fileName and differ only in their
                ' second string key. The writes happen before WMA can be reassigned further down,
                ' so they use the value WMA had on entry.
                RecipeWriter.SetIniValue(Me, RecipeIniPath.Resolve(RecipeIniPath.Build(RecipeIniPath.BranchFolder(AppInfo.BranchName), fileName, RecipeStrings.GetText(247296), DefaultCulture.Current)))
                IniFile.WriteIniFile(Me, RecipeIniPath.Resolve(RecipeIniPath.Build(RecipeIniPath.BranchFolder(AppInfo.BranchName), fileName, RecipeStrings.GetText(247317), DefaultCulture.Current)))
            End If
        End If
        Me.FNA = RecipeNumbers.GetInteger(137684) <> 0
        UserAccounts.CloseAllUsers(RecipeStrings.GetText(237443))
        UserAccounts.CloseAllAdmin(RecipeStrings.GetText(243782))
        UserAccounts.CloseAllEdit(RecipeStrings.GetText(243813))
        ' With IIA false, the window style depends on measured DPI and on WMA; with IIA true, a
        ' fixed pair of lookups is used and no Graphics object is created.
        If Not Me.IIA Then
            Dim userGraphics As Graphics = GraphicsHelper.Create(Me)
            ' The Finally releases the Graphics object even if GetDpiY throws, so a failed
            ' measurement does not leak the handle.
            Try
                twipsPerPixelY = GraphicsHelper.GetDpiY(userGraphics)
                ' Only a DPI above the lookup threshold overwrites WMA and HNA; otherwise both
                ' keep their previous values.
                If twipsPerPixelY > RecipeNumbers.GetSingle(137688) Then
                    Me.WMA = RecipeNumbers.GetInteger(137692) <> 0
                    Me.HNA = RecipeNumbers.GetInteger(137696) <> 0
                End If
            Finally
                If userGraphics IsNot Nothing Then
                    GraphicsHelper.Release(userGraphics)
                End If
            End Try
            ' WMA is read after the DPI check may have changed it, so moving this block above the
            ' Try would change which forms get restyled.
            If Not Me.WMA Then
                WindowStyles.ChangeWindowsStyle(Me, RecipeNumbers.GetInteger(137704) <> 0)
                WindowStyles.ChangeCaptionStyle(Me, CType(RecipeNumbers.GetInteger(137708), FormBorderStyle))
            End If
        Else
            WindowStyles.ChangeWindowsStyle(Me, RecipeNumbers.GetInteger(137712) <> 0)
            WindowStyles.ChangeCaptionStyle(Me, CType(RecipeNumbers.GetInteger(137716), FormBorderStyle))
        End If
        PrintFormHelper.SetPrintButton(Me, RecipeNumbers.GetInteger(137720) <> 0)
        ' SIA and FLA are tested in sequence, not as alternatives. If both are true, the FLA text
        ' overwrites both the label and UNA.
        If Me.SIA Then
            RecipeWriter.SetLabelText(Me, RecipeStrings.GetText(248351))
            Me.UNA = RecipeStrings.GetText(248351)
        End If
        If FLA Then
            RecipeWriter.SetLabelText(Me, RecipeStrings.GetText(248416))
            Me.UNA = RecipeStrings.GetText(248416)
        End If
        ' UNA is the prefix for the combined title. If neither SIA nor FLA was set, it keeps
        ' whatever value it held before this handler ran. RNA values other than 0, 1 or 2 match no
        ' Case and leave the label unchanged.
        If Me.BNA Then
            Select Case Me.RNA
                Case 0
                    RecipeWriter.SetLabelText(Me, TextHelper.CombineTitle(Me.UNA, RecipeStrings.GetText(248477)))
                Case 1
                    RecipeWriter.SetLabelText(Me, TextHelper.CombineTitle(Me.UNA, RecipeStrings.GetText(248504)))
                Case 2
                    RecipeWriter.SetLabelText(Me, TextHelper.CombineTitle(Me.UNA, RecipeStrings.GetText(248545)))
            End Select
        End If
        JCHelper.UpdateLayout(Me)
        RecipeManagement.RefreshProductionFlavorSubImages(Me)
        ' CByte raises an OverflowException if the lookup is outside 0 to 255. Any nonzero byte
        ' counts as true. This value is kept only when the drawer check below is false.
        Dim useDrawer As Boolean = CByte(RecipeNumbers.GetInteger(137724)) <> 0
        If UpDownControl.DrawerBottomState(Me.PVA) Then
            Dim screenWidth As Integer
            Dim screenHeight As Integer
            ' The current screen's bounds are read twice, once for width and once for height, each
            ' through a fresh GetBounds call.
            Dim screenBounds As Rectangle = ScreenHelper.GetBounds(ScreenHelper.CurrentScreen())
            screenWidth = ScreenHelper.GetWidth(screenBounds)
            screenBounds = ScreenHelper.GetBounds(ScreenHelper.CurrentScreen())
            screenHeight = ScreenHelper.GetHeight(screenBounds)
            ' Compares against twipsPerPixelY, which is still 0 when the IIA branch ran, so in
            ' that case the lower branch is taken unless the threshold lookup is 0 or less.
            If twipsPerPixelY >= RecipeNumbers.GetSingle(137728) Then
                useDrawer = CByte(RecipeNumbers.GetInteger(137732)) <> 0
            Else
                useDrawer = CByte(RecipeNumbers.GetInteger(137736)) <> 0
            End If
            ' Each comparison turns into a 0 or 1 flag, which is then matched against a looked-up
            ' number. For example, a width above the width threshold gives 1, and that side is
            ' true only if its lookup also equals 1. Or evaluates both sides; the warning appears
            ' only when useDrawer is false.
            If Not useDrawer AndAlso (If(screenWidth > RecipeNumbers.GetInteger(137740), 1, 0) = RecipeNumbers.GetInteger(137744) Or If(screenHeight > RecipeNumbers.GetInteger(137748), 1, 0) = RecipeNumbers.GetInteger(137752)) Then
                ' The message text joins two looked-up strings around an empty name, and the
                ' caption is the translated current language. Button and icon kinds come from
                ' lookups cast to the enum types.
                Dim playWarningQuestion As DialogResult = MessageBoxRect.Messagebox_Warning(TextHelper.NameColon(RecipeStrings.GetText(248612), String.Empty, RecipeStrings.GetText(248707)), DynamicLanguage.Translate(DynamicLanguage.GetLanguage(AppInfo.LanguageCode)), CType(RecipeNumbers.GetInteger(137756), MessageBoxButtons), CType(RecipeNumbers.GetInteger(137760), MessageBoxIcon))
            End If
        End If
        ' Or evaluates all three flags, and any one being true shows the first preview. The second
        ' preview check is independent, so both previews can open in sequence.
        If Me.WIA Or Me.AIA Or Me.SIA Then
            DialogHelper.ShowPreview(RecipeForms.GetFirstPreview(Me))
        End If
        If Me.WFA = RecipeNumbers.GetInteger(137764) Then
            DialogHelper.ShowPreview(RecipeForms.GetSecondPreview(Me))
        End If
    End Sub

    ''' <summary>
    ''' Nothing happens unless AllVgBox has text. When it does, this sets the enabled state of four
    ''' boxes, refreshes the title label and applies three range updates from lookup pairs before
    ''' setting OOA.
    ''' </summary>
    Private Sub SaveRecipeAsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not TextHelper.IsEmpty(RecipeControls.AllVgBox(Me)) Then
            ControlState.SetEnabled(RecipeControls.NameFilterBox(Me), RecipeNumbers.GetInteger(137768) <> 0)
            ControlState.SetEnabled(RecipeControls.MaxVgBox(Me), RecipeNumbers.GetInteger(137772) <> 0)
            ControlState.SetEnabled(RecipeControls.OtherBox(Me), RecipeNumbers.GetInteger(137776) <> 0)
            RecipeManagement.RefreshRecipeTitles(RecipeControls.TitleLabel(Me), RecipeNumbers.GetInteger(137780) <> 0)
            ' AllVgBox is the box tested by the guard above, and its own enabled state is changed
            ' after that test.
            ControlState.SetEnabled(RecipeControls.AllVgBox(Me), RecipeNumbers.GetInteger(137784) <> 0)
            ' Each UpdateRecipeRange call takes its two arguments from adjacent lookup keys; the
            ' three calls run in fixed order.
            Me.UpdateRecipeRange(RecipeNumbers.GetInteger(137788), RecipeNumbers.GetInteger(137792))
            Me.UpdateRecipeRange(RecipeNumbers.GetInteger(137796), RecipeNumbers.GetInteger(137800))
            Me.UpdateRecipeRange(RecipeNumbers.GetInteger(137804), RecipeNumbers.GetInteger(137808))
            Me.OOA = RecipeNumbers.GetInteger(137812)
        End If
    End Sub

    ''' <summary>
    ''' Shares its tip text key with targetAmount_MouseEnter but shows it through ShowHoverTip and
    ''' its own display rectangle.
    ''' </summary>
    Private Sub Label9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        RecipeFeatures.ShowHoverTip(RecipeStrings.GetText(248919), Me, ToolTipPlacement.Default)
        ' The rectangle is set after the tip is requested; its position and size come from four
        ' consecutive lookups.
        SpawnSuperTip.SetShowRectangle(New Rectangle(RecipeNumbers.GetInteger(137816), RecipeNumbers.GetInteger(137820), RecipeNumbers.GetInteger(137824), RecipeNumbers.GetInteger(137828)))
    End Sub

    Private Sub targetAmount_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        RecipeFeatures.ShowEnterTip(RecipeStrings.GetText(248919), Me, ToolTipPlacement.Default)
        SpawnSuperTip.SetShowRectangle(New Rectangle(RecipeNumbers.GetInteger(137832), RecipeNumbers.GetInteger(137836), RecipeNumbers.GetInteger(137840), RecipeNumbers.GetInteger(137844)))
    End Sub

    ''' <summary>
    ''' Prepare runs before the menu is positioned. Left and top come from two separate cursor
    ''' reads, so the pointer can move between them.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MenuHelper.Prepare(RecipeControls.RecipeContextMenu(Me))
        Dim contextMenu As ContextMenuStrip = RecipeControls.RecipeContextMenu(Me)
        Dim cursorPoint As Point = CursorHelper.GetPosition()
        MenuHelper.SetLeft(contextMenu, CursorHelper.GetX(cursorPoint))
        ' The same accessor is called again here, so the top position is set through a second
        ' reference to the menu.
        Dim sameMenu As ContextMenuStrip = RecipeControls.RecipeContextMenu(Me)
        cursorPoint = CursorHelper.GetPosition()
        MenuHelper.SetTop(sameMenu, CursorHelper.GetY(cursorPoint))
    End Sub

    ''' <summary>
    ''' Only acts when PLA equals the lookup value. It sets an image key and then rebuilds the
    ''' flavor image from sub-images using TitleLabel, whereas MouseEnter uses OptionCheck with
    ''' different keys.
    ''' </summary>
    Private Sub Label59_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.PLA = RecipeNumbers.GetInteger(137848) Then
            ImageHelper.SetImageKey(RecipeControls.FlavorImage(Me), RecipeStrings.GetText(248926))
            FlavorImages.SetFlavorImageFromSubImages(RecipeControls.FlavorImage(Me), RecipeControls.TitleLabel(Me), RecipeStrings.GetText(248987))
        End If
    End Sub

#End Region

#Region "Public Variable Setters"

    ''' <summary>
    ''' Control names are built by joining a prefix with thisNum, then found under a two-level path
    ''' inside the form's controls. The first setform match applies the flavor color for IFA to all
    ''' five controls. The second applies ColorExp, skipping three labels whose boxes are empty.
    ''' Otherwise, a checked OptionCheck toggles between the two looks. When setform matches neither
    ''' key and OptionCheck is unchecked, nothing changes.
    ''' </summary>
    Public Sub QualiyFlavorControl(ByVal thisControl As Control, ByVal thisNum As Integer, Optional ByVal setform As String = "")
        Dim flavName As String = TextHelper.Join(RecipeStrings.GetText(7932), NumberText.FromInteger(thisNum))
        Dim allVg As String = TextHelper.Join(RecipeStrings.GetText(156040), NumberText.FromInteger(thisNum))
        Dim maxVg As String = TextHelper.Join(RecipeStrings.GetText(156059), NumberText.FromInteger(thisNum))
        Dim otherVg As String = TextHelper.Join(RecipeStrings.GetText(156086), NumberText.FromInteger(thisNum))
        ' The same three-level lookup is repeated for each of the four label names. Only the final
        ' name (flavName, allVg, maxVg or otherVg) differs.
        Dim targetControl As Label = ControlHelper.AsLabel(ControlHelper.Item(ControlHelper.ChildControls(ControlHelper.Item(ControlHelper.ChildControls(ControlHelper.Item(ControlHelper.FormControls(Me), RecipeStrings.GetText(7953))), RecipeStrings.GetText(7972))), flavName))
        Dim allVgControl As Label = ControlHelper.AsLabel(ControlHelper.Item(ControlHelper.ChildControls(ControlHelper.Item(ControlHelper.ChildControls(ControlHelper.Item(ControlHelper.FormControls(Me), RecipeStrings.GetText(7953))), RecipeStrings.GetText(7972))), allVg))
        Dim maxVgControl As Label = ControlHelper.AsLabel(ControlHelper.Item(ControlHelper.ChildControls(ControlHelper.Item(ControlHelper.ChildControls(ControlHelper.Item(ControlHelper.FormControls(Me), RecipeStrings.GetText(7953))), RecipeStrings.GetText(7972))), maxVg))
        Dim otherVgControl As Label = ControlHelper.AsLabel(ControlHelper.Item(ControlHelper.ChildControls(ControlHelper.Item(ControlHelper.ChildControls(ControlHelper.Item(ControlHelper.FormControls(Me), RecipeStrings.GetText(7953))), RecipeStrings.GetText(7972))), otherVg))
        ' A CompareText result of 0 counts as a match; its third argument is a flag from a lookup.
        If TextHelper.CompareText(setform, RecipeStrings.GetText(249036), RecipeNumbers.GetInteger(137852) <> 0) = 0 Then
            ControlHelper.SetFont(thisControl, FontHelper.Derive(ControlHelper.GetFont(thisControl), CType(RecipeNumbers.GetInteger(137856), FontStyle)))
            ControlHelper.SetForeColor(thisControl, RecipeFeatures.GetFlavorColor(Me.IFA))
            ControlHelper.SetFont(targetControl, FontHelper.Derive(ControlHelper.GetFont(targetControl), CType(RecipeNumbers.GetInteger(137860), FontStyle)))
            ControlHelper.SetForeColor(targetControl, RecipeFeatures.GetFlavorColor(Me.IFA))
            ControlHelper.SetFont(allVgControl, FontHelper.Derive(ControlHelper.GetFont(allVgControl), CType(RecipeNumbers.GetInteger(137864), FontStyle)))
            ControlHelper.SetForeColor(allVgControl, RecipeFeatures.GetFlavorColor(Me.IFA))
            ControlHelper.SetFont(maxVgControl, FontHelper.Derive(ControlHelper.GetFont(maxVgControl), CType(RecipeNumbers.GetInteger(137868), FontStyle)))
            ControlHelper.SetForeColor(maxVgControl, RecipeFeatures.GetFlavorColor(Me.IFA))
            ControlHelper.SetFont(otherVgControl, FontHelper.Derive(ControlHelper.GetFont(otherVgControl), CType(RecipeNumbers.GetInteger(137872), FontStyle)))
            ControlHelper.SetForeColor(otherVgControl, RecipeFeatures.GetFlavorColor(Me.IFA))
            ' setform is passed ByVal, so clearing it only affects this call's local copy. The
            ' ElseIf chain has already been decided at this point.
            setform = String.Empty
        ElseIf TextHelper.CompareText(setform, RecipeStrings.GetText(249041), RecipeNumbers.GetInteger(137876) <> 0) = 0 Then
            ControlHelper.SetFont(thisControl, FontHelper.Derive(ControlHelper.GetFont(thisControl), CType(RecipeNumbers.GetInteger(137880), FontStyle)))
            ControlHelper.SetForeColor(thisControl, JuiceGrinderColors.ColorExp())
            ' The target, all-VG and max-VG labels are styled only when their matching input boxes
            ' contain text. The other label and thisControl are always styled in this branch.
            If Not TextHelper.IsEmpty(RecipeControls.NameFilterBox(Me)) Then
                ControlHelper.SetFont(targetControl, FontHelper.Derive(ControlHelper.GetFont(targetControl), CType(RecipeNumbers.GetInteger(137884), FontStyle)))
                ControlHelper.SetForeColor(targetControl, JuiceGrinderColors.ColorExp())
            End If
            If Not TextHelper.IsEmpty(RecipeControls.AllVgBox(Me)) Then
                ControlHelper.SetFont(allVgControl, FontHelper.Derive(ControlHelper.GetFont(allVgControl), CType(RecipeNumbers.GetInteger(137888), FontStyle)))
                ControlHelper.SetForeColor(allVgControl, JuiceGrinderColors.ColorExp())
            End If
            If Not TextHelper.IsEmpty(RecipeControls.MaxVgBox(Me)) Then
                ControlHelper.SetFont(maxVgControl, FontHelper.Derive(ControlHelper.GetFont(maxVgControl), CType(RecipeNumbers.GetInteger(137892), FontStyle)))
                ControlHelper.SetForeColor(maxVgControl, JuiceGrinderColors.ColorExp())
            End If
            ControlHelper.SetFont(otherVgControl, FontHelper.Derive(ControlHelper.GetFont(otherVgControl), CType(RecipeNumbers.GetInteger(137896), FontStyle)))
            ControlHelper.SetForeColor(otherVgControl, JuiceGrinderColors.ColorExp())
            setform = String.Empty
        ElseIf CheckHelper.IsChecked(RecipeControls.OptionCheck(Me)) Then
            ' The current font style of thisControl decides the direction. In this branch
            ' thisControl's font is changed but its fore color is not, unlike the other four
            ' labels.
            If FontHelper.HasStyle(ControlHelper.GetFont(thisControl)) Then
                ControlHelper.SetFont(thisControl, FontHelper.Derive(ControlHelper.GetFont(thisControl), CType(RecipeNumbers.GetInteger(137900), FontStyle)))
                ControlHelper.SetFont(targetControl, FontHelper.Derive(ControlHelper.GetFont(targetControl), CType(RecipeNumbers.GetInteger(137904), FontStyle)))
                ControlHelper.SetForeColor(targetControl, JuiceGrinderColors.ColorExp())
                ControlHelper.SetFont(allVgControl, FontHelper.Derive(ControlHelper.GetFont(allVgControl), CType(RecipeNumbers.GetInteger(137908), FontStyle)))
                ControlHelper.SetForeColor(allVgControl, JuiceGrinderColors.ColorExp())
                ControlHelper.SetFont(maxVgControl, FontHelper.Derive(ControlHelper.GetFont(maxVgControl), CType(RecipeNumbers.GetInteger(137912), FontStyle)))
                ControlHelper.SetForeColor(maxVgControl, JuiceGrinderColors.ColorExp())
                ControlHelper.SetFont(otherVgControl, FontHelper.Derive(ControlHelper.GetFont(otherVgControl), CType(RecipeNumbers.GetInteger(137916), FontStyle)))
                ControlHelper.SetForeColor(otherVgControl, JuiceGrinderColors.ColorExp())
            Else
                ' The reverse look sets both font and IFA flavor color on all five controls,
                ' including thisControl.
                ControlHelper.SetFont(thisControl, FontHelper.Derive(ControlHelper.GetFont(thisControl), CType(RecipeNumbers.GetInteger(137920), FontStyle)))
                ControlHelper.SetForeColor(thisControl, RecipeFeatures.GetFlavorColor(Me.IFA))
                ControlHelper.SetFont(targetControl, FontHelper.Derive(ControlHelper.GetFont(targetControl), CType(RecipeNumbers.GetInteger(137924), FontStyle)))
                ControlHelper.SetForeColor(targetControl, RecipeFeatures.GetFlavorColor(Me.IFA))
                ControlHelper.SetFont(allVgControl, FontHelper.Derive(ControlHelper.GetFont(allVgControl), CType(RecipeNumbers.GetInteger(137928), FontStyle)))
                ControlHelper.SetForeColor(allVgControl, RecipeFeatures.GetFlavorColor(Me.IFA))
                ControlHelper.SetFont(maxVgControl, FontHelper.Derive(ControlHelper.GetFont(maxVgControl), CType(RecipeNumbers.GetInteger(137932), FontStyle)))
                ControlHelper.SetForeColor(maxVgControl, RecipeFeatures.GetFlavorColor(Me.IFA))
                ControlHelper.SetFont(otherVgControl, FontHelper.Derive(ControlHelper.GetFont(otherVgControl), CType(RecipeNumbers.GetInteger(137936), FontStyle)))
                ControlHelper.SetForeColor(otherVgControl, RecipeFeatures.GetFlavorColor(Me.IFA))
            End If
        End If
    End Sub

    ''' <summary>
    ''' A checked OptionCheck only sets LOA. An unchecked one sets LOA from another lookup and
    ''' restyles all twenty flavor controls.
    ''' </summary>
    Private Sub nodewon_alwaystablet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckHelper.IsChecked(RecipeControls.OptionCheck(Me)) Then
            Me.LOA = RecipeNumbers.GetInteger(137940) <> 0
        Else
            Me.LOA = RecipeNumbers.GetInteger(137944) <> 0
            ' Each call passes its control's own looked-up number and the string key tested by the
            ' second branch of QualiyFlavorControl.
            Me.QualiyFlavorControl(RecipeControls.FlavorControl1(Me), RecipeNumbers.GetInteger(137948), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl2(Me), RecipeNumbers.GetInteger(137952), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl3(Me), RecipeNumbers.GetInteger(137956), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl4(Me), RecipeNumbers.GetInteger(137960), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl5(Me), RecipeNumbers.GetInteger(137964), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl6(Me), RecipeNumbers.GetInteger(137968), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl7(Me), RecipeNumbers.GetInteger(137972), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl8(Me), RecipeNumbers.GetInteger(137976), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl9(Me), RecipeNumbers.GetInteger(137980), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl10(Me), RecipeNumbers.GetInteger(137984), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl11(Me), RecipeNumbers.GetInteger(137988), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl12(Me), RecipeNumbers.GetInteger(137992), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl13(Me), RecipeNumbers.GetInteger(137996), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl14(Me), RecipeNumbers.GetInteger(138000), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl15(Me), RecipeNumbers.GetInteger(138004), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl16(Me), RecipeNumbers.GetInteger(138008), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl17(Me), RecipeNumbers.GetInteger(138012), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl18(Me), RecipeNumbers.GetInteger(138016), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl19(Me), RecipeNumbers.GetInteger(138020), RecipeStrings.GetText(249041))
            Me.QualiyFlavorControl(RecipeControls.FlavorControl20(Me), RecipeNumbers.GetInteger(138024), RecipeStrings.GetText(249041))
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Label59_MouseLeave with the same PLA test but different image and sub-image keys,
    ''' and builds from OptionCheck instead of TitleLabel.
    ''' </summary>
    Private Sub Label59_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.PLA = RecipeNumbers.GetInteger(138028) Then
            ImageHelper.SetImageKey(RecipeControls.FlavorImage(Me), RecipeStrings.GetText(249048))
            FlavorImages.SetFlavorImageFromSubImages(RecipeControls.FlavorImage(Me), RecipeControls.OptionCheck(Me), RecipeStrings.GetText(249103))
        End If
    End Sub

#End Region

End Class
