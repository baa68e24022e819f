Imports System.Drawing.Printing

' The proxies of the export, print and clipboard pieces of the main window (AM.14 CSV export,
' AM.16 Excel export, AM.25 print as a text list, AM.29 and AM.34 summaries to the clipboard).
' Each stands for one framework or form member; its one Shared member makes that one call.

' ---- The main window's controls: each returns the one AM control it names ----
' The recipe rows: flavN Name/Pct/PGPct/VGPct are the inputs; rFlavN Pct/Ml/Drops/G and rNic*,
' rPG*, rVG*, rPGA* are the results; the target and base boxes are the batch and nicotine base.

Friend NotInheritable Class AAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav9Pct
    End Function
End Class

Friend NotInheritable Class ABO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav11Check
    End Function
End Class

Friend NotInheritable Class ADO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav8PGPct
    End Function
End Class

Friend NotInheritable Class ADQ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.targetNicMg
    End Function
End Class

Friend NotInheritable Class AEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rPGG
    End Function
End Class

Friend NotInheritable Class AK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav15Name
    End Function
End Class

Friend NotInheritable Class AKO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav4Check
    End Function
End Class

Friend NotInheritable Class AOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav19Ml
    End Function
End Class

Friend NotInheritable Class ARO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav19VGPct
    End Function
End Class

Friend NotInheritable Class AXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav16Pct
    End Function
End Class

Friend NotInheritable Class BBO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav17PGPct
    End Function
End Class

Friend NotInheritable Class BCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav19Pct
    End Function
End Class

Friend NotInheritable Class BHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav5Drops
    End Function
End Class

Friend NotInheritable Class BKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav2VGPct
    End Function
End Class

Friend NotInheritable Class BNZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.targetPGA
    End Function
End Class

Friend NotInheritable Class BOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav3Ml
    End Function
End Class

Friend NotInheritable Class BPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav13Drops
    End Function
End Class

Friend NotInheritable Class BUO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav13VGPct
    End Function
End Class

Friend NotInheritable Class BXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav20G
    End Function
End Class

Friend NotInheritable Class BYO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav5Check
    End Function
End Class

Friend NotInheritable Class CAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav10Pct
    End Function
End Class

Friend NotInheritable Class CEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav6Pct
    End Function
End Class

Friend NotInheritable Class CGO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav14PGPct
    End Function
End Class

Friend NotInheritable Class CHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav3Drops
    End Function
End Class

Friend NotInheritable Class CK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav16Name
    End Function
End Class

Friend NotInheritable Class CKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav6PGPct
    End Function
End Class

Friend NotInheritable Class COA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav20Ml
    End Function
End Class

Friend NotInheritable Class CXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav16Drops
    End Function
End Class

Friend NotInheritable Class DAO
    Friend Shared Function A(ByVal form As AM) As System.Drawing.Printing.PrintDocument
        Return form.PrintDocument1
    End Function
End Class

Friend NotInheritable Class DCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav20Pct
    End Function
End Class

Friend NotInheritable Class DEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav8G
    End Function
End Class

Friend NotInheritable Class DHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rPGADrops
    End Function
End Class

Friend NotInheritable Class DNZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.baseNicPG
    End Function
End Class

Friend NotInheritable Class DOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav4Ml
    End Function
End Class

Friend NotInheritable Class DPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav12G
    End Function
End Class

Friend NotInheritable Class DYO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav5PGPct
    End Function
End Class

Friend NotInheritable Class EBO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav18PGPct
    End Function
End Class

Friend NotInheritable Class ECZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav13Pct
    End Function
End Class

Friend NotInheritable Class EDO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav11VGPct
    End Function
End Class

Friend NotInheritable Class EEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav10Pct
    End Function
End Class

Friend NotInheritable Class EHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rVGDrops
    End Function
End Class

Friend NotInheritable Class EKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav1VGPct
    End Function
End Class

Friend NotInheritable Class EOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rNicMl
    End Function
End Class

Friend NotInheritable Class EPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav15Drops
    End Function
End Class

Friend NotInheritable Class ETO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav2Pct
    End Function
End Class

Friend NotInheritable Class EY
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav19Name
    End Function
End Class

Friend NotInheritable Class EYO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav4VGPct
    End Function
End Class

Friend NotInheritable Class FHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rPGAG
    End Function
End Class

Friend NotInheritable Class FK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav4Name
    End Function
End Class

Friend NotInheritable Class FKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav7VGPct
    End Function
End Class

Friend NotInheritable Class FOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav8Ml
    End Function
End Class

Friend NotInheritable Class FPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav11Pct
    End Function
End Class

Friend NotInheritable Class FUO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav12PGPct
    End Function
End Class

Friend NotInheritable Class GCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav16Pct
    End Function
End Class

Friend NotInheritable Class GEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav9G
    End Function
End Class

Friend NotInheritable Class GHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav5G
    End Function
End Class

Friend NotInheritable Class GOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rPGAml
    End Function
End Class

Friend NotInheritable Class GPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav14Drops
    End Function
End Class

Friend NotInheritable Class HAO
    Friend Shared Function A(ByVal form As AM) As PrintPreviewDialog
        Return form.PrintPreviewDialog1
    End Function
End Class

Friend NotInheritable Class HCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav14Pct
    End Function
End Class

Friend NotInheritable Class HEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav10Drops
    End Function
End Class

Friend NotInheritable Class HOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rPGMl
    End Function
End Class

Friend NotInheritable Class HPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav14G
    End Function
End Class

Friend NotInheritable Class HTO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav2G
    End Function
End Class

Friend NotInheritable Class HY
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav20Name
    End Function
End Class

Friend NotInheritable Class IBO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav16PGPct
    End Function
End Class

Friend NotInheritable Class IDO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav9VGPct
    End Function
End Class

Friend NotInheritable Class IEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rNicPct
    End Function
End Class

Friend NotInheritable Class IHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav4Pct
    End Function
End Class

Friend NotInheritable Class IK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav5Name
    End Function
End Class

Friend NotInheritable Class IKO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav3Check
    End Function
End Class

Friend NotInheritable Class IOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav9Ml
    End Function
End Class

Friend NotInheritable Class IPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav11Drops
    End Function
End Class

Friend NotInheritable Class IRO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav20Check
    End Function
End Class

Friend NotInheritable Class IXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav19G
    End Function
End Class

Friend NotInheritable Class JBO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav16Check
    End Function
End Class

Friend NotInheritable Class JEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rNicDrops
    End Function
End Class

Friend NotInheritable Class JHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav4G
    End Function
End Class

Friend NotInheritable Class JK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav3Name
    End Function
End Class

Friend NotInheritable Class JOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav7Ml
    End Function
End Class

Friend NotInheritable Class JPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav11G
    End Function
End Class

Friend NotInheritable Class JXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav20Drops
    End Function
End Class

Friend NotInheritable Class KBO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav17VGPct
    End Function
End Class

Friend NotInheritable Class KEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav8Pct
    End Function
End Class

Friend NotInheritable Class KK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav1Name
    End Function
End Class

Friend NotInheritable Class KOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav5Ml
    End Function
End Class

Friend NotInheritable Class KPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav12Pct
    End Function
End Class

Friend NotInheritable Class KXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav20Pct
    End Function
End Class

Friend NotInheritable Class LAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav1Pct
    End Function
End Class

Friend NotInheritable Class LBO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav16VGPct
    End Function
End Class

Friend NotInheritable Class LDO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav9PGPct
    End Function
End Class

Friend NotInheritable Class LEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rNicG
    End Function
End Class

Friend NotInheritable Class LHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav4Drops
    End Function
End Class

Friend NotInheritable Class LK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav7Name
    End Function
End Class

Friend NotInheritable Class LKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav3PGPct
    End Function
End Class

Friend NotInheritable Class LOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav11Ml
    End Function
End Class

Friend NotInheritable Class LRO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav20PGPct
    End Function
End Class

Friend NotInheritable Class LXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav19Drops
    End Function
End Class

Friend NotInheritable Class MAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav5Pct
    End Function
End Class

Friend NotInheritable Class MBO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav15PGPct
    End Function
End Class

Friend NotInheritable Class MEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rPGDrops
    End Function
End Class

Friend NotInheritable Class MHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav1Pct
    End Function
End Class

Friend NotInheritable Class MK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav11Name
    End Function
End Class

Friend NotInheritable Class MOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav15Ml
    End Function
End Class

Friend NotInheritable Class MRO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav19Check
    End Function
End Class

Friend NotInheritable Class MUO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav10PGPct
    End Function
End Class

Friend NotInheritable Class MUZ
    Friend Shared Function A(ByVal form As AM) As RichTextBox
        Return form.Notes
    End Function
End Class

Friend NotInheritable Class MXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav17G
    End Function
End Class

Friend NotInheritable Class NEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav7G
    End Function
End Class

Friend NotInheritable Class NK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav6Name
    End Function
End Class

Friend NotInheritable Class NKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav7PGPct
    End Function
End Class

Friend NotInheritable Class NOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav10Ml
    End Function
End Class

Friend NotInheritable Class NUO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav12VGPct
    End Function
End Class

Friend NotInheritable Class NXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav19Pct
    End Function
End Class

Friend NotInheritable Class OAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav2Pct
    End Function
End Class

Friend NotInheritable Class OD
    Friend Shared Function A(ByVal form As AM) As PrintDialog
        Return form.PrintDialog1
    End Function
End Class

Friend NotInheritable Class ODO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav9Check
    End Function
End Class

Friend NotInheritable Class OEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav7Pct
    End Function
End Class

Friend NotInheritable Class OK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav8Name
    End Function
End Class

Friend NotInheritable Class OKO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav7Check
    End Function
End Class

Friend NotInheritable Class OOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav12Ml
    End Function
End Class

Friend NotInheritable Class OXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav18G
    End Function
End Class

Friend NotInheritable Class PCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav12Pct
    End Function
End Class

Friend NotInheritable Class PEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav10G
    End Function
End Class

Friend NotInheritable Class PHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav6Drops
    End Function
End Class

Friend NotInheritable Class PKO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav8Check
    End Function
End Class

Friend NotInheritable Class PPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav15Pct
    End Function
End Class

Friend NotInheritable Class PUO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav14VGPct
    End Function
End Class

Friend NotInheritable Class PY
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav18Name
    End Function
End Class

Friend NotInheritable Class PYO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav6Check
    End Function
End Class

Friend NotInheritable Class PZA
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.targetAmount
    End Function
End Class

Friend NotInheritable Class QAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav6Pct
    End Function
End Class

Friend NotInheritable Class QHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav3G
    End Function
End Class

Friend NotInheritable Class QJV
    Friend Shared Function A(ByVal form As AM) As ShaperRater.Rater
        Return form.JuiceRating
    End Function
End Class

Friend NotInheritable Class QK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav12Name
    End Function
End Class

Friend NotInheritable Class QOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav16Ml
    End Function
End Class

Friend NotInheritable Class QXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav17Pct
    End Function
End Class

Friend NotInheritable Class RCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav18Pct
    End Function
End Class

Friend NotInheritable Class RDO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav1Check
    End Function
End Class

Friend NotInheritable Class REO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav9Drops
    End Function
End Class

Friend NotInheritable Class RHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav5Pct
    End Function
End Class

Friend NotInheritable Class RKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav2PGPct
    End Function
End Class

Friend NotInheritable Class RLN
    Friend Shared Function A(ByVal form As AM) As SaveFileDialog
        Return form.SaveFileDialog3
    End Function
End Class

Friend NotInheritable Class RNZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.baseNicPct
    End Function
End Class

Friend NotInheritable Class ROA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav2Ml
    End Function
End Class

Friend NotInheritable Class RPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav13Pct
    End Function
End Class

Friend NotInheritable Class RYO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav5VGPct
    End Function
End Class

Friend NotInheritable Class SAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav7Pct
    End Function
End Class

Friend NotInheritable Class SBO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav15VGPct
    End Function
End Class

Friend NotInheritable Class SD
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.txtRecName
    End Function
End Class

Friend NotInheritable Class SDQ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.targetPctPG
    End Function
End Class

Friend NotInheritable Class SEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rPGPct
    End Function
End Class

Friend NotInheritable Class SHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav1G
    End Function
End Class

Friend NotInheritable Class SK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav13Name
    End Function
End Class

Friend NotInheritable Class SOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav17Ml
    End Function
End Class

Friend NotInheritable Class SRO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav19PGPct
    End Function
End Class

Friend NotInheritable Class SUO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav10VGPct
    End Function
End Class

Friend NotInheritable Class SXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav17Drops
    End Function
End Class

Friend NotInheritable Class TBO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav18VGPct
    End Function
End Class

Friend NotInheritable Class TCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav15Pct
    End Function
End Class

Friend NotInheritable Class THO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rVGPct
    End Function
End Class

Friend NotInheritable Class TIO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.ViewExportedFileAfterCreationToolStripMenuItem
    End Function
End Class

Friend NotInheritable Class TOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rVGMl
    End Function
End Class

Friend NotInheritable Class TPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav14Pct
    End Function
End Class

Friend NotInheritable Class TUO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav13Check
    End Function
End Class

Friend NotInheritable Class UBO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav17Check
    End Function
End Class

Friend NotInheritable Class UCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav17Pct
    End Function
End Class

Friend NotInheritable Class UEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav9Pct
    End Function
End Class

Friend NotInheritable Class UHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rVGG
    End Function
End Class

Friend NotInheritable Class UKO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav2Check
    End Function
End Class

Friend NotInheritable Class UNZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.baseNicVG
    End Function
End Class

Friend NotInheritable Class UOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav1ml
    End Function
End Class

Friend NotInheritable Class UPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav13G
    End Function
End Class

Friend NotInheritable Class UUO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav13PGPct
    End Function
End Class

Friend NotInheritable Class VAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav4Pct
    End Function
End Class

Friend NotInheritable Class VEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav7Drops
    End Function
End Class

Friend NotInheritable Class VK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav10Name
    End Function
End Class

Friend NotInheritable Class VOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav14Ml
    End Function
End Class

Friend NotInheritable Class VXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav18Drops
    End Function
End Class

Friend NotInheritable Class WAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav8Pct
    End Function
End Class

Friend NotInheritable Class WDO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav8VGPct
    End Function
End Class

Friend NotInheritable Class WDQ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.targetPctVG
    End Function
End Class

Friend NotInheritable Class WEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav6G
    End Function
End Class

Friend NotInheritable Class WGO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav14Check
    End Function
End Class

Friend NotInheritable Class WHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav3Pct
    End Function
End Class

Friend NotInheritable Class WK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav14Name
    End Function
End Class

Friend NotInheritable Class WKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav6VGPct
    End Function
End Class

Friend NotInheritable Class WOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav18Ml
    End Function
End Class

Friend NotInheritable Class WXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav16G
    End Function
End Class

Friend NotInheritable Class XBO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav18Check
    End Function
End Class

Friend NotInheritable Class XCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav11Pct
    End Function
End Class

Friend NotInheritable Class XDO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav11PGPct
    End Function
End Class

Friend NotInheritable Class XKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav1PGPct
    End Function
End Class

Friend NotInheritable Class XPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav15G
    End Function
End Class

Friend NotInheritable Class XTO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav2Drops
    End Function
End Class

Friend NotInheritable Class XY
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav17Name
    End Function
End Class

Friend NotInheritable Class XYO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav4PGPct
    End Function
End Class

Friend NotInheritable Class YEO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav8Drops
    End Function
End Class

Friend NotInheritable Class YHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rPGAPct
    End Function
End Class

Friend NotInheritable Class YK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav2Name
    End Function
End Class

Friend NotInheritable Class YOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav6Ml
    End Function
End Class

Friend NotInheritable Class YPO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav12Drops
    End Function
End Class

Friend NotInheritable Class YUO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav12Check
    End Function
End Class

Friend NotInheritable Class ZAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav3Pct
    End Function
End Class

Friend NotInheritable Class ZBO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav15Check
    End Function
End Class

Friend NotInheritable Class ZHO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav1Drops
    End Function
End Class

Friend NotInheritable Class ZK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav9Name
    End Function
End Class

Friend NotInheritable Class ZKO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav3VGPct
    End Function
End Class

Friend NotInheritable Class ZOA
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav13Ml
    End Function
End Class

Friend NotInheritable Class ZRO
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav20VGPct
    End Function
End Class

Friend NotInheritable Class ZUO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.flav10Check
    End Function
End Class

Friend NotInheritable Class ZXO
    Friend Shared Function A(ByVal form As AM) As Label
        Return form.rFlav18Pct
    End Function
End Class

' ---- Text and numbers: the string joins, conversions and formats the summaries and exports use ----

''' <summary>String.Concat of three strings.</summary>
Friend NotInheritable Class OX
    Friend Shared Function A(ByVal first As String, ByVal second As String, ByVal third As String) As String
        Return String.Concat(first, second, third)
    End Function
End Class

''' <summary>String.Concat of four strings.</summary>
Friend NotInheritable Class KO
    Friend Shared Function A(ByVal first As String, ByVal second As String, ByVal third As String, ByVal fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
End Class

''' <summary>String.Concat of a string array.</summary>
Friend NotInheritable Class JD
    Friend Shared Function A(ByVal parts As String()) As String
        Return String.Concat(parts)
    End Function
End Class

''' <summary>A new string array of the given length.</summary>
Friend NotInheritable Class HWJ
    Friend Shared Function C(ByVal length As Integer) As String()
        Return New String(length - 1) {}
    End Function
End Class

''' <summary>The length of an array.</summary>
Friend NotInheritable Class WQJ
    Friend Shared Function C(ByVal items As Array) As Integer
        Return items.Length
    End Function
End Class

''' <summary>CDec of a string: the number in the current culture.</summary>
Friend NotInheritable Class RIZ
    Friend Shared Function A(ByVal value As String) As Decimal
        Return Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(value)
    End Function
End Class

''' <summary>Decimal.Parse.</summary>
Friend NotInheritable Class EBM
    Friend Shared Function A(ByVal value As String) As Decimal
        Return Decimal.Parse(value)
    End Function
End Class

''' <summary>The sum of two Decimals.</summary>
Friend NotInheritable Class CSS
    Friend Shared Function A(ByVal first As Decimal, ByVal second As Decimal) As Decimal
        Return Decimal.Add(first, second)
    End Function
End Class

''' <summary>Decimal.ToString(format).</summary>
Friend NotInheritable Class UWS
    Friend Shared Function A(ByVal value As Decimal, ByVal format As String) As String
        Return value.ToString(format)
    End Function
End Class

''' <summary>The comparison of two strings that VB's = and &lt;&gt; make (0 when equal).</summary>
Friend NotInheritable Class DY
    Friend Shared Function A(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(left, right, textCompare)
    End Function
End Class

''' <summary>CStr of an Integer.</summary>
Friend NotInheritable Class CRA
    Friend Shared Function A(ByVal value As Integer) As String
        Return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(value)
    End Function
End Class

''' <summary>String.Length.</summary>
Friend NotInheritable Class GHW
    Friend Shared Function A(ByVal value As String) As Integer
        Return value.Length
    End Function
End Class

''' <summary>String.Substring(start).</summary>
Friend NotInheritable Class YIM
    Friend Shared Function A(ByVal value As String, ByVal start As Integer) As String
        Return value.Substring(start)
    End Function
End Class

''' <summary>Exception.Message.</summary>
Friend NotInheritable Class PO
    Friend Shared Function A(ByVal ex As Exception) As String
        Return ex.Message
    End Function
End Class

''' <summary>MsgBox(prompt, buttons, title).</summary>
Friend NotInheritable Class HO
    Friend Shared Function A(ByVal prompt As Object, ByVal buttons As MsgBoxStyle, ByVal title As Object) As MsgBoxResult
        Return Interaction.MsgBox(prompt, buttons, title)
    End Function
End Class

' ---- Controls: the text of boxes and labels, the notes box, undo, the window size ----

''' <summary>TextBox.Text.</summary>
Friend NotInheritable Class TY
    Friend Shared Function A(ByVal box As TextBox) As String
        Return box.Text
    End Function
End Class

''' <summary>Label.Text.</summary>
Friend NotInheritable Class KY
    Friend Shared Function A(ByVal label As Label) As String
        Return label.Text
    End Function
End Class

''' <summary>RichTextBox.Text.</summary>
Friend NotInheritable Class OUZ
    Friend Shared Function A(ByVal box As RichTextBox) As String
        Return box.Text
    End Function
End Class

''' <summary>Sets RichTextBox.Font.</summary>
Friend NotInheritable Class LUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Font)
        box.Font = value
    End Sub
End Class

''' <summary>The active control of a window.</summary>
Friend NotInheritable Class JQW
    Friend Shared Function W(ByVal window As ContainerControl) As Control
        Return window.ActiveControl
    End Function
End Class

''' <summary>Object.GetType.</summary>
Friend NotInheritable Class SZW
    Friend Shared Function A(ByVal value As Object) As Type
        Return value.GetType()
    End Function
End Class

''' <summary>Type.GetTypeFromHandle, which GetType(X) compiles to.</summary>
Friend NotInheritable Class WL
    Friend Shared Function A(ByVal handle As RuntimeTypeHandle) As Type
        Return Type.GetTypeFromHandle(handle)
    End Function
End Class

''' <summary>The type handle of RichTextBox.</summary>
Friend NotInheritable Class JZJ
    Friend Shared Function C() As RuntimeTypeHandle
        Return GetType(RichTextBox).TypeHandle
    End Function
End Class

''' <summary>CType(value, RichTextBox).</summary>
Friend NotInheritable Class YZJ
    Friend Shared Function C(ByVal value As Object) As RichTextBox
        Return CType(value, RichTextBox)
    End Function
End Class

''' <summary>TextBoxBase.CanUndo.</summary>
Friend NotInheritable Class AKN
    Friend Shared Function A(ByVal box As TextBoxBase) As Boolean
        Return box.CanUndo
    End Function
End Class

''' <summary>TextBoxBase.Undo.</summary>
Friend NotInheritable Class CKN
    Friend Shared Sub A(ByVal box As TextBoxBase)
        box.Undo()
    End Sub
End Class

''' <summary>Sets Form.Width.</summary>
Friend NotInheritable Class JJZ
    Friend Shared Sub S(ByVal window As Form, ByVal value As Integer)
        window.Width = value
    End Sub
End Class

''' <summary>Sets Form.Height.</summary>
Friend NotInheritable Class RLW
    Friend Shared Sub W(ByVal window As Form, ByVal value As Integer)
        window.Height = value
    End Sub
End Class

' ---- Clipboard, files and folders ----

''' <summary>My.Computer.Clipboard.</summary>
Friend NotInheritable Class DCQ
    Friend Shared Function A(ByVal computer As Microsoft.VisualBasic.Devices.Computer) As Microsoft.VisualBasic.MyServices.ClipboardProxy
        Return computer.Clipboard
    End Function
End Class

''' <summary>ClipboardProxy.SetText.</summary>
Friend NotInheritable Class YCQ
    Friend Shared Sub A(ByVal clipboard As Microsoft.VisualBasic.MyServices.ClipboardProxy, ByVal text As String)
        clipboard.SetText(text)
    End Sub
End Class

''' <summary>Path.GetDirectoryName.</summary>
Friend NotInheritable Class QKN
    Friend Shared Function A(ByVal path As String) As String
        Return IO.Path.GetDirectoryName(path)
    End Function
End Class

''' <summary>Path.GetFileName.</summary>
Friend NotInheritable Class IIN
    Friend Shared Function A(ByVal path As String) As String
        Return IO.Path.GetFileName(path)
    End Function
End Class

''' <summary>Path.Combine of two parts.</summary>
Friend NotInheritable Class MFZ
    Friend Shared Function A(ByVal first As String, ByVal second As String) As String
        Return IO.Path.Combine(first, second)
    End Function
End Class

''' <summary>Directory.Exists.</summary>
Friend NotInheritable Class PTA
    Friend Shared Function A(ByVal path As String) As Boolean
        Return IO.Directory.Exists(path)
    End Function
End Class

''' <summary>Directory.CreateDirectory.</summary>
Friend NotInheritable Class SKN
    Friend Shared Function A(ByVal path As String) As IO.DirectoryInfo
        Return IO.Directory.CreateDirectory(path)
    End Function
End Class

''' <summary>Directory.GetFiles(path, pattern, option).</summary>
Friend NotInheritable Class HVW
    Friend Shared Function A(ByVal path As String, ByVal pattern As String, ByVal searchOption As IO.SearchOption) As String()
        Return IO.Directory.GetFiles(path, pattern, searchOption)
    End Function
End Class

''' <summary>Directory.GetDirectories.</summary>
Friend NotInheritable Class OHA
    Friend Shared Function A(ByVal path As String) As String()
        Return IO.Directory.GetDirectories(path)
    End Function
End Class

''' <summary>File.Copy(source, destination, overwrite).</summary>
Friend NotInheritable Class QCQ
    Friend Shared Sub A(ByVal source As String, ByVal destination As String, ByVal overwrite As Boolean)
        IO.File.Copy(source, destination, overwrite)
    End Sub
End Class

''' <summary>My.Computer.FileSystem.CopyDirectory(source, destination, overwrite).</summary>
Friend NotInheritable Class WKN
    Friend Shared Sub A(ByVal source As String, ByVal destination As String, ByVal overwrite As Boolean)
        Microsoft.VisualBasic.FileIO.FileSystem.CopyDirectory(source, destination, overwrite)
    End Sub
End Class

' ---- Excel export through NetOffice (stubs/NetOfficeExcel.vb) ----

''' <summary>New NetOffice.ExcelApi.Application(): starts Excel.</summary>
Friend NotInheritable Class LNA
    Friend Shared Function A() As NetOffice.ExcelApi.Application
        Return New NetOffice.ExcelApi.Application()
    End Function
End Class

''' <summary>Sets Application.Visible.</summary>
Friend NotInheritable Class ONA
    Friend Shared Sub A(ByVal application As NetOffice.ExcelApi.Application, ByVal value As Boolean)
        application.Visible = value
    End Sub
End Class

''' <summary>Sets Application.DisplayAlerts.</summary>
Friend NotInheritable Class VNN
    Friend Shared Sub A(ByVal application As NetOffice.ExcelApi.Application, ByVal value As Boolean)
        application.DisplayAlerts = value
    End Sub
End Class

''' <summary>Application.Workbooks.</summary>
Friend NotInheritable Class ZNA
    Friend Shared Function A(ByVal application As NetOffice.ExcelApi.Application) As NetOffice.ExcelApi.Workbooks
        Return application.Workbooks
    End Function
End Class

''' <summary>Workbooks.Add(): a new workbook.</summary>
Friend NotInheritable Class VNA
    Friend Shared Function A(ByVal workbooks As NetOffice.ExcelApi.Workbooks) As NetOffice.ExcelApi.Workbook
        Return workbooks.Add()
    End Function
End Class

''' <summary>Workbook.Worksheets.</summary>
Friend NotInheritable Class SNA
    Friend Shared Function A(ByVal workbook As NetOffice.ExcelApi.Workbook) As NetOffice.ExcelApi.Sheets
        Return workbook.Worksheets
    End Function
End Class

''' <summary>Sheets(index), counted from 1.</summary>
Friend NotInheritable Class WNA
    Friend Shared Function A(ByVal sheets As NetOffice.ExcelApi.Sheets, ByVal index As Object) As Object
        Return sheets(index)
    End Function
End Class

''' <summary>Sheets.Count.</summary>
Friend NotInheritable Class MNA
    Friend Shared Function A(ByVal sheets As NetOffice.ExcelApi.Sheets) As Integer
        Return sheets.Count
    End Function
End Class

''' <summary>CType(value, Worksheet).</summary>
Friend NotInheritable Class DSJ
    Friend Shared Function C(ByVal value As Object) As NetOffice.ExcelApi.Worksheet
        Return CType(value, NetOffice.ExcelApi.Worksheet)
    End Function
End Class

''' <summary>A new Object array of the given length.</summary>
Friend NotInheritable Class BSJ
    Friend Shared Function C(ByVal length As Integer) As Object()
        Return New Object(length - 1) {}
    End Function
End Class

''' <summary>NewLateBinding.LateCall: a method called by name on an Object.</summary>
Friend NotInheritable Class QNA
    Friend Shared Function A(ByVal instance As Object, ByVal type As Type, ByVal memberName As String, ByVal arguments As Object(), ByVal argumentNames As String(), ByVal typeArguments As Type(), ByVal copyBack As Boolean(), ByVal ignoreReturn As Boolean) As Object
        Return Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateCall(instance, type, memberName, arguments, argumentNames, typeArguments, copyBack, ignoreReturn)
    End Function
End Class

''' <summary>NewLateBinding.LateSetComplex: a property set by name on an Object.</summary>
Friend NotInheritable Class ANA
    Friend Shared Sub A(ByVal instance As Object, ByVal type As Type, ByVal memberName As String, ByVal arguments As Object(), ByVal argumentNames As String(), ByVal typeArguments As Type(), ByVal optimisticSet As Boolean, ByVal rValueBase As Boolean)
        Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateSetComplex(instance, type, memberName, arguments, argumentNames, typeArguments, optimisticSet, rValueBase)
    End Sub
End Class

''' <summary>Worksheet.Range(address).</summary>
Friend NotInheritable Class BLA
    Friend Shared Function A(ByVal sheet As NetOffice.ExcelApi.Worksheet, ByVal address As Object) As NetOffice.ExcelApi.Range
        Return sheet.Range(address)
    End Function
End Class

''' <summary>Sets Range.Value.</summary>
Friend NotInheritable Class HLA
    Friend Shared Sub A(ByVal range As NetOffice.ExcelApi.Range, ByVal value As Object)
        range.Value = value
    End Sub
End Class

''' <summary>Range.Font.</summary>
Friend NotInheritable Class PLA
    Friend Shared Function A(ByVal range As NetOffice.ExcelApi.Range) As NetOffice.ExcelApi.Font
        Return range.Font
    End Function
End Class

''' <summary>Sets Font.Bold.</summary>
Friend NotInheritable Class ELA
    Friend Shared Sub A(ByVal font As NetOffice.ExcelApi.Font, ByVal value As Object)
        font.Bold = value
    End Sub
End Class

''' <summary>Sets Font.Size.</summary>
Friend NotInheritable Class XLA
    Friend Shared Sub A(ByVal font As NetOffice.ExcelApi.Font, ByVal value As Object)
        font.Size = value
    End Sub
End Class

''' <summary>Sets Font.Name.</summary>
Friend NotInheritable Class CNA
    Friend Shared Sub A(ByVal font As NetOffice.ExcelApi.Font, ByVal value As Object)
        font.Name = value
    End Sub
End Class

''' <summary>Worksheet.Cells.</summary>
Friend NotInheritable Class TLA
    Friend Shared Function A(ByVal sheet As NetOffice.ExcelApi.Worksheet) As NetOffice.ExcelApi.Range
        Return sheet.Cells
    End Function
End Class

''' <summary>Worksheet.Columns.</summary>
Friend NotInheritable Class GLA
    Friend Shared Function A(ByVal sheet As NetOffice.ExcelApi.Worksheet) As NetOffice.ExcelApi.Range
        Return sheet.Columns
    End Function
End Class

''' <summary>Worksheet.Rows.</summary>
Friend NotInheritable Class ULA
    Friend Shared Function A(ByVal sheet As NetOffice.ExcelApi.Worksheet) As NetOffice.ExcelApi.Range
        Return sheet.Rows
    End Function
End Class

''' <summary>Range.Select().</summary>
Friend NotInheritable Class DLA
    Friend Shared Function A(ByVal range As NetOffice.ExcelApi.Range) As Object
        Return range.Select()
    End Function
End Class

''' <summary>Range.AutoFit().</summary>
Friend NotInheritable Class RLA
    Friend Shared Function A(ByVal range As NetOffice.ExcelApi.Range) As Object
        Return range.AutoFit()
    End Function
End Class

''' <summary>Workbook.SaveAs(file).</summary>
Friend NotInheritable Class YLA
    Friend Shared Sub A(ByVal workbook As NetOffice.ExcelApi.Workbook, ByVal file As Object)
        workbook.SaveAs(file)
    End Sub
End Class

''' <summary>Workbook.SaveAs(file, format).</summary>
Friend NotInheritable Class MNN
    Friend Shared Sub A(ByVal workbook As NetOffice.ExcelApi.Workbook, ByVal file As Object, ByVal format As Object)
        workbook.SaveAs(file, format)
    End Sub
End Class

''' <summary>Workbook.Close().</summary>
Friend NotInheritable Class ILA
    Friend Shared Sub A(ByVal workbook As NetOffice.ExcelApi.Workbook)
        workbook.Close()
    End Sub
End Class

''' <summary>Application.Quit().</summary>
Friend NotInheritable Class NLA
    Friend Shared Sub A(ByVal application As NetOffice.ExcelApi.Application)
        application.Quit()
    End Sub
End Class

''' <summary>COMObject.Dispose(): releases a wrapped Excel object.</summary>
Friend NotInheritable Class QNN
    Friend Shared Sub A(ByVal value As NetOffice.COMObject)
        value.Dispose()
    End Sub
End Class

''' <summary>Application.Dispose(): releases Excel.</summary>
Friend NotInheritable Class SNN
    Friend Shared Sub A(ByVal application As NetOffice.ExcelApi.Application)
        application.Dispose()
    End Sub
End Class

' ---- Export to a file: the save dialog, the text writer, the wait cursor, messages, opening the file ----

''' <summary>Rater.Value, the rating the user gave.</summary>
Friend NotInheritable Class ULN
    Friend Shared Function A(ByVal rater As ShaperRater.Rater) As Integer
        Return rater.Value
    End Function
End Class

''' <summary>Val of a text: the number it starts with, 0 when it has none.</summary>
Friend NotInheritable Class CLW
    Friend Shared Function A(ByVal text As String) As Double
        Return Conversion.Val(text)
    End Function
End Class

''' <summary>CStr of a Boolean.</summary>
Friend NotInheritable Class IZW
    Friend Shared Function A(ByVal value As Boolean) As String
        Return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(value)
    End Function
End Class

''' <summary>CheckBox.Checked.</summary>
Friend NotInheritable Class QB
    Friend Shared Function A(ByVal box As CheckBox) As Boolean
        Return box.Checked
    End Function
End Class

''' <summary>ToolStripMenuItem.Checked.</summary>
Friend NotInheritable Class BAQ
    Friend Shared Function A(ByVal item As ToolStripMenuItem) As Boolean
        Return item.Checked
    End Function
End Class

''' <summary>String.Replace(oldValue, newValue).</summary>
Friend NotInheritable Class HGA
    Friend Shared Function A(ByVal value As String, ByVal oldValue As String, ByVal newValue As String) As String
        Return value.Replace(oldValue, newValue)
    End Function
End Class

''' <summary>Sets FileDialog.Title.</summary>
Friend NotInheritable Class UD
    Friend Shared Sub A(ByVal dialog As FileDialog, ByVal value As String)
        dialog.Title = value
    End Sub
End Class

''' <summary>Sets FileDialog.InitialDirectory.</summary>
Friend NotInheritable Class GD
    Friend Shared Sub A(ByVal dialog As FileDialog, ByVal value As String)
        dialog.InitialDirectory = value
    End Sub
End Class

''' <summary>CommonDialog.ShowDialog().</summary>
Friend NotInheritable Class RD
    Friend Shared Function A(ByVal dialog As CommonDialog) As DialogResult
        Return dialog.ShowDialog()
    End Function
End Class

''' <summary>FileDialog.FileName.</summary>
Friend NotInheritable Class DD
    Friend Shared Function A(ByVal dialog As FileDialog) As String
        Return dialog.FileName
    End Function
End Class

''' <summary>Sets FileDialog.FileName.</summary>
Friend NotInheritable Class JSA
    Friend Shared Sub A(ByVal dialog As FileDialog, ByVal value As String)
        dialog.FileName = value
    End Sub
End Class

''' <summary>My.Application.Info.</summary>
Friend NotInheritable Class HD
    Friend Shared Function A(ByVal application As Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase) As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        Return application.Info
    End Function
End Class

''' <summary>AssemblyInfo.DirectoryPath, the program's folder.</summary>
Friend NotInheritable Class TD
    Friend Shared Function A(ByVal info As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo) As String
        Return info.DirectoryPath
    End Function
End Class

''' <summary>My.Computer.FileSystem.</summary>
Friend NotInheritable Class XD
    Friend Shared Function A(ByVal computer As Microsoft.VisualBasic.Devices.Computer) As Microsoft.VisualBasic.MyServices.FileSystemProxy
        Return computer.FileSystem
    End Function
End Class

''' <summary>FileSystem.OpenTextFileWriter(file, append).</summary>
Friend NotInheritable Class LIZ
    Friend Shared Function A(ByVal fileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy, ByVal file As String, ByVal append As Boolean) As IO.StreamWriter
        Return fileSystem.OpenTextFileWriter(file, append)
    End Function
End Class

''' <summary>TextWriter.WriteLine(text).</summary>
Friend NotInheritable Class FD
    Friend Shared Sub A(ByVal writer As IO.TextWriter, ByVal text As String)
        writer.WriteLine(text)
    End Sub
End Class

''' <summary>TextWriter.Close.</summary>
Friend NotInheritable Class ND
    Friend Shared Sub A(ByVal writer As IO.TextWriter)
        writer.Close()
    End Sub
End Class

''' <summary>Sets Control.Cursor.</summary>
Friend NotInheritable Class NCA
    Friend Shared Sub W(ByVal control As Control, ByVal value As Cursor)
        control.Cursor = value
    End Sub
End Class

''' <summary>Cursors.WaitCursor.</summary>
Friend NotInheritable Class HCA
    Friend Shared Function A() As Cursor
        Return Cursors.WaitCursor
    End Function
End Class

''' <summary>Cursors.AppStarting.</summary>
Friend NotInheritable Class XAA
    Friend Shared Function A() As Cursor
        Return Cursors.AppStarting
    End Function
End Class

''' <summary>Cursors.Default.</summary>
Friend NotInheritable Class ICA
    Friend Shared Function A() As Cursor
        Return Cursors.Default
    End Function
End Class

''' <summary>Process.Start(file): opens the file in its program.</summary>
Friend NotInheritable Class QLW
    Friend Shared Function A(ByVal file As String) As Process
        Return Process.Start(file)
    End Function
End Class

''' <summary>TryCast(ex, COMException).</summary>
Friend NotInheritable Class RSJ
    Friend Shared Function C(ByVal ex As Exception) As Runtime.InteropServices.COMException
        Return TryCast(ex, Runtime.InteropServices.COMException)
    End Function
End Class

''' <summary>TryCast(ex, UnauthorizedAccessException).</summary>
Friend NotInheritable Class USJ
    Friend Shared Function C(ByVal ex As Exception) As UnauthorizedAccessException
        Return TryCast(ex, UnauthorizedAccessException)
    End Function
End Class

''' <summary>My.Resources.FILELOCKED, the message for a file that is in use.</summary>
Friend NotInheritable Class JLA
    Friend Shared Function A() As String
        Return My.Resources.FILELOCKED
    End Function
End Class

''' <summary>My.Resources.PERMDENIED, the message for a file the user may not write.</summary>
Friend NotInheritable Class FLA
    Friend Shared Function A() As String
        Return My.Resources.PERMDENIED
    End Function
End Class

''' <summary>MessageBox.Show(text, caption, buttons, icon).</summary>
Friend NotInheritable Class AAA
    Friend Shared Function A(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(text, caption, buttons, icon)
    End Function
End Class

' ---- Print as a text list: the report file, the printer checks, the print preview ----

''' <summary>PrinterSettings.InstalledPrinters.</summary>
Friend NotInheritable Class UON
    Friend Shared Function A() As PrinterSettings.StringCollection
        Return PrinterSettings.InstalledPrinters
    End Function
End Class

''' <summary>PrinterSettings.StringCollection.Count.</summary>
Friend NotInheritable Class RON
    Friend Shared Function A(ByVal printers As PrinterSettings.StringCollection) As Integer
        Return printers.Count
    End Function
End Class

''' <summary>New PrinterSettings().</summary>
Friend NotInheritable Class BON
    Friend Shared Function A() As PrinterSettings
        Return New PrinterSettings()
    End Function
End Class

''' <summary>PrintDialog.PrinterSettings.</summary>
Friend NotInheritable Class ZD
    Friend Shared Function A(ByVal dialog As PrintDialog) As PrinterSettings
        Return dialog.PrinterSettings
    End Function
End Class

''' <summary>PrinterSettings.PrinterName.</summary>
Friend NotInheritable Class NBW
    Friend Shared Function A(ByVal settings As PrinterSettings) As String
        Return settings.PrinterName
    End Function
End Class

''' <summary>Sets PrinterSettings.PrinterName.</summary>
Friend NotInheritable Class DON
    Friend Shared Sub A(ByVal settings As PrinterSettings, ByVal value As String)
        settings.PrinterName = value
    End Sub
End Class

''' <summary>PrinterSettings.IsValid: the printer name names an installed printer.</summary>
Friend NotInheritable Class KON
    Friend Shared Function A(ByVal settings As PrinterSettings) As Boolean
        Return settings.IsValid
    End Function
End Class

''' <summary>My.Computer.FileSystem.SpecialDirectories.</summary>
Friend NotInheritable Class PD
    Friend Shared Function A(ByVal fileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy) As Microsoft.VisualBasic.MyServices.SpecialDirectoriesProxy
        Return fileSystem.SpecialDirectories
    End Function
End Class

''' <summary>SpecialDirectories.Temp, the temporary folder.</summary>
Friend NotInheritable Class UTA
    Friend Shared Function A(ByVal directories As Microsoft.VisualBasic.MyServices.SpecialDirectoriesProxy) As String
        Return directories.Temp
    End Function
End Class

''' <summary>BitArray.Get(index).</summary>
Friend NotInheritable Class SBQ
    Friend Shared Function A(ByVal bits As BitArray, ByVal index As Integer) As Boolean
        Return bits.Get(index)
    End Function
End Class

''' <summary>Control.Tag.</summary>
Friend NotInheritable Class FNN
    Friend Shared Function A(ByVal control As Control) As Object
        Return control.Tag
    End Function
End Class

''' <summary>The &lt;&gt; of two Objects as a condition.</summary>
Friend NotInheritable Class LQW
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(left, right, textCompare)
    End Function
End Class

''' <summary>Object.ToString.</summary>
Friend NotInheritable Class ZZA
    Friend Shared Function W(ByVal value As Object) As String
        Return value.ToString()
    End Function
End Class

''' <summary>String.IsNullOrEmpty.</summary>
Friend NotInheritable Class OKQ
    Friend Shared Function A(ByVal text As String) As Boolean
        Return String.IsNullOrEmpty(text)
    End Function
End Class

''' <summary>DateTime.Year.</summary>
Friend NotInheritable Class VFN
    Friend Shared Function A(ByVal value As DateTime) As Integer
        Return value.Year
    End Function
End Class

''' <summary>Integer.ToString.</summary>
Friend NotInheritable Class UY
    Friend Shared Function A(ByVal value As Integer) As String
        Return value.ToString()
    End Function
End Class

''' <summary>CStr of an Object.</summary>
Friend NotInheritable Class JL
    Friend Shared Function A(ByVal value As Object) As String
        Return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(value)
    End Function
End Class

''' <summary>CBool of an Object.</summary>
Friend NotInheritable Class UO
    Friend Shared Function A(ByVal value As Object) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(value)
    End Function
End Class

''' <summary>New FileStream(path, mode).</summary>
Friend NotInheritable Class ZIZ
    Friend Shared Function A(ByVal path As String, ByVal mode As IO.FileMode) As IO.FileStream
        Return New IO.FileStream(path, mode)
    End Function
End Class

''' <summary>New StreamReader(stream).</summary>
Friend NotInheritable Class SSM
    Friend Shared Function A(ByVal stream As IO.Stream) As IO.StreamReader
        Return New IO.StreamReader(stream)
    End Function
End Class

''' <summary>TextReader.ReadToEnd.</summary>
Friend NotInheritable Class OOW
    Friend Shared Function A(ByVal reader As IO.TextReader) As String
        Return reader.ReadToEnd()
    End Function
End Class

''' <summary>TextReader.Close.</summary>
Friend NotInheritable Class VIZ
    Friend Shared Sub A(ByVal reader As IO.TextReader)
        reader.Close()
    End Sub
End Class

''' <summary>Stream.Close.</summary>
Friend NotInheritable Class MIZ
    Friend Shared Sub A(ByVal stream As IO.Stream)
        stream.Close()
    End Sub
End Class

''' <summary>Sets PrintDocument.DocumentName.</summary>
Friend NotInheritable Class OIZ
    Friend Shared Sub A(ByVal document As PrintDocument, ByVal value As String)
        document.DocumentName = value
    End Sub
End Class

''' <summary>New StandardPrintController(): printing without the page-count window.</summary>
Friend NotInheritable Class AIZ
    Friend Shared Function A() As StandardPrintController
        Return New StandardPrintController()
    End Function
End Class

''' <summary>Sets PrintDocument.PrintController.</summary>
Friend NotInheritable Class CIZ
    Friend Shared Sub A(ByVal document As PrintDocument, ByVal value As PrintController)
        document.PrintController = value
    End Sub
End Class

''' <summary>Sets PrintDocument.PrinterSettings.</summary>
Friend NotInheritable Class TKM
    Friend Shared Sub A(ByVal document As PrintDocument, ByVal value As PrinterSettings)
        document.PrinterSettings = value
    End Sub
End Class

''' <summary>PrintDocument.Print.</summary>
Friend NotInheritable Class GKM
    Friend Shared Sub A(ByVal document As PrintDocument)
        document.Print()
    End Sub
End Class

''' <summary>Sets PrintPreviewDialog.Document.</summary>
Friend NotInheritable Class VVQ
    Friend Shared Sub A(ByVal preview As PrintPreviewDialog, ByVal value As PrintDocument)
        preview.Document = value
    End Sub
End Class

''' <summary>Sets Form.WindowState.</summary>
Friend NotInheritable Class MVQ
    Friend Shared Sub A(ByVal window As Form, ByVal value As FormWindowState)
        window.WindowState = value
    End Sub
End Class

''' <summary>Sets Form.StartPosition.</summary>
Friend NotInheritable Class QIZ
    Friend Shared Sub A(ByVal window As Form, ByVal value As FormStartPosition)
        window.StartPosition = value
    End Sub
End Class

''' <summary>Sets PrintPreviewDialog.UseAntiAlias.</summary>
Friend NotInheritable Class LN
    Friend Shared Sub S(ByVal preview As PrintPreviewDialog, ByVal value As Boolean)
        preview.UseAntiAlias = value
    End Sub
End Class

''' <summary>Sets Form.Size.</summary>
Friend NotInheritable Class PN
    Friend Shared Sub S(ByVal window As Form, ByVal value As Size)
        window.Size = value
    End Sub
End Class

''' <summary>PrintPreviewDialog.PrintPreviewControl.</summary>
Friend NotInheritable Class SIZ
    Friend Shared Function A(ByVal preview As PrintPreviewDialog) As PrintPreviewControl
        Return preview.PrintPreviewControl
    End Function
End Class

''' <summary>Sets PrintPreviewControl.Zoom.</summary>
Friend NotInheritable Class WIZ
    Friend Shared Sub A(ByVal control As PrintPreviewControl, ByVal value As Double)
        control.Zoom = value
    End Sub
End Class
