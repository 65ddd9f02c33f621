' Converts each imported reading report in dtReportsIn into one DE_BTESTS export row in the
' DsBViewerExport dataset. Each field is handled in one of three ways: copied as text, parsed as a
' date, or decoded from a binary-digit string whose single bits or small bit groups pick a code
' letter or set a "Y" flag. Within each group of tests, a later match overwrites an earlier one,
' so the order of the If statements decides which code wins when several bits are set. Rows are
' added in input order, and a parse failure stops the loop with the rows converted so far left in
' the table.
Imports BFileHandlers
Imports System.Data.SqlClient

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one DE_BTESTS row per dtReportsIn row. Most coded columns are stored as strings of
    ''' binary digits and are parsed in base 2, with a "0" put in front so that a blank field (null or
    ''' empty) reads as no bits set. Any character other than 0 or 1, or too many digits for the
    ''' target type, throws and ends the loop.
    ''' </summary>
    Private Sub Convert_AXT_BTests()

        ' Clearing first makes each call rebuild the export table rather than append to what an
        ' earlier call produced.
        DsBViewerExport.DE_BTESTS.Clear()

        Dim nrow As dsBViewerExport.dtReportsInRow
        Dim newrow As dsBViewerExport.DE_BTESTSRow
        ' These 16-bit holders limit their fields to 16 binary digits, because Convert.ToUInt16
        ' with base 2 throws OverflowException on a longer string.
        Dim uCalcificationSites As UInt16
        Dim uPlaqueSites As UInt16
        Dim uPlaqueExtent As UInt16
        Dim uCostophrenicAngle As UInt16
        Dim uThickeningSites As UInt16

        ' Each input row yields exactly one new DE_BTESTS row, and it is added only at the end of
        ' the loop body.
        For Each nrow In DsBViewerExport.dtReportsIn.Rows
            uCalcificationSites = 0
            uPlaqueSites = 0
            uPlaqueExtent = 0
            uCostophrenicAngle = 0
            uThickeningSites = 0
            newrow = DsBViewerExport.DE_BTESTS.NewDE_BTESTSRow()
            ' Item(...).ToString turns a DBNull value into an empty string, so null source columns
            ' become "" here. The typed row properties used for the dates below would throw on
            ' null instead.
            newrow.FACILITY_NBR = nrow.Item("FacilityIDNumber").ToString
            newrow.WORKER_SSN = nrow.Item("WorkerSSN").ToString
            newrow.ReaderLastName = nrow.Item("ReaderLastName").ToString
            newrow.ReaderIDNumber = nrow.Item("IDNumber").ToString
            newrow.ReaderInitials = nrow.Item("Initials").ToString
            newrow.ReaderStreetAddress = nrow.Item("StreetAddress").ToString
            newrow.ReaderCity = nrow.Item("City").ToString
            newrow.ReaderState = nrow.Item("State").ToString
            newrow.ReaderZipCode = nrow.Item("ZipCode").ToString

            ' The null test must come before the typed property is read, because typed dataset
            ' accessors throw on null. IsDate then screens out text that cannot be read as a date.
            ' If either check fails, XRAY_DATE is not assigned at all.
            If nrow.IsDateOfRadiographNull = False Then
                If IsDate(nrow.DateOfRadiograph) Then
                    ' The value is read again by column name through Item and converted from its
                    ' string form. Both reads refer to the same DateOfRadiograph column.
                    newrow.XRAY_DATE = Convert.ToDateTime(nrow.Item("DateOfRadiograph").ToString)
                End If
            End If

            ' The same two-step guard is used here: a null or unparseable reading date leaves
            ' READ_DATE unassigned.
            If nrow.IsDateOfReadingNull = False Then
                If IsDate(nrow.DateOfReading) Then
                    newrow.READ_DATE = Convert.ToDateTime(nrow.Item("DateOfReading").ToString)
                End If
            End If

            ' The same guard applies to the notification date, which is written to
            ' DATE_DR_NOTIFIED only when present and readable as a date.
            If nrow.IsDatePhysicianContactedNull = False Then
                If IsDate(nrow.DatePhysicianContacted) Then
                    newrow.DATE_DR_NOTIFIED = Convert.ToDateTime(nrow.Item("DatePhysicianContacted").ToString)
                End If
            End If

            ' Bits 0 to 2 select the reading type, and the last set bit tested wins. For example,
            ' "100" parses to 4 and gives "P", while "11" parses to 3 and sets "A" and then "B",
            ' so the result is "B". A blank field parses to 0 and leaves READ_TYPE unassigned.
            Dim mreadtype As UInt16 = Convert.ToUInt16("0" & nrow.Item("TypeOfReading").ToString, 2)
            If (mreadtype And &H1) > 0 _
                Then newrow.READ_TYPE = "A"
            If (mreadtype And &H2) > 0 _
                Then newrow.READ_TYPE = "B"
            If (mreadtype And &H4) > 0 _
                Then newrow.READ_TYPE = "P"


            ' Bits 0 to 3 hold the quality grade, and later tests overwrite earlier ones. For
            ' example, "1010" is 10, which has bits &H2 and &H8 set, so FILM_QUALITY ends as "4".
            Dim mfilmquality As UInt16 = Convert.ToUInt16("0" & nrow.Item("ImageQuality").ToString, 2)
            If (mfilmquality And &H1) > 0 _
                Then newrow.FILM_QUALITY = "1"
            If (mfilmquality And &H2) > 0 _
                Then newrow.FILM_QUALITY = "2"
            If (mfilmquality And &H4) > 0 _
                Then newrow.FILM_QUALITY = "3"
            If (mfilmquality And &H8) > 0 _
                Then newrow.FILM_QUALITY = "4"
            ' From bit 4 upward, each bit sets its own unreadable-reason flag independently of the
            ' others. Flags whose bit is clear are not assigned rather than set to "N".
            If (mfilmquality And &H10) > 0 _
                Then newrow.UNREAD_OVEREXPOSED = "Y"
            If (mfilmquality And &H20) > 0 _
                Then newrow.UNREAD_UNDEREXPOSED = "Y"
            If (mfilmquality And &H40) > 0 _
                Then newrow.UNREAD_ARTIFACTS = "Y"
            If (mfilmquality And &H80) > 0 _
                Then newrow.UNREAD_POSITION = "Y"
            If (mfilmquality And &H100) > 0 _
                Then newrow.UNREAD_CONTRAST = "Y"
            If (mfilmquality And &H200) > 0 _
                Then newrow.UNREAD_PROCESSING = "Y"
            If (mfilmquality And &H400) > 0 _
                Then newrow.UNREAD_UNDERINFLATION = "Y"
            If (mfilmquality And &H800) > 0 _
                Then newrow.UNREAD_MOTTLE = "Y"
            If (mfilmquality And &H1000) > 0 _
                Then newrow.UNREAD_OTHER = "Y"

            If (mfilmquality And &H2000) > 0 _
                Then newrow.UNREAD_XS_EDGE = "Y"
            If (mfilmquality And &H4000) > 0 _
                Then newrow.UNREAD_SCAPULA_OVERLAY = "Y"

            ' The comment text is copied whether or not the &H1000 "other" flag is set.
            newrow.UNREAD_OTHER_COMMENT = nrow.Item("ImageDefectOther").ToString

            ' This field is parsed as 32 bits and then narrowed with CUShort, which throws
            ' OverflowException if the parsed value exceeds 65535.
            Dim mq2 As UInt16 = CUShort(Convert.ToUInt32("0" & nrow.Item("AnyParenchymalAbnorm").ToString, 2))
            ' 1 maps to Y, 0 to N and 2 to an empty string. A blank field or any other value leaves
            ' Q2A unassigned.
            If (mq2 = 1) Then
                newrow.Q2A = "Y"
            End If
            ' The raw-text test separates an explicit "0" from a blank field, because the "0"
            ' prefix makes both parse to 0.
            If (mq2 = 0) And nrow.Item("AnyParenchymalAbnorm").ToString <> "" Then
                newrow.Q2A = "N"
            End If
            If (mq2 = 2) Then
                newrow.Q2A = ""
            End If

            ' Several fields share one 32-bit value: bits 0-2 hold the primary type, bits 4-6 the
            ' secondary type, bits 8-13 the zones, bits 16-19 the category and bits 20-22 the
            ' large-opacity stage. Each test passes when all of its mask bits are set, and later
            ' passes overwrite earlier ones. For example, a primary field of 3 matches &H1, &H2
            ' and &H3, so it ends as "R". A field of 5 matches &H1, &H4 and &H5, so it ends as
            ' "T".
            Dim mq2asy As UInt32 = Convert.ToUInt32("0" & nrow.Item("ParenchymalAbnormalities").ToString, 2)
            If (mq2asy And &H1) = &H1 Then newrow.SMALL_OPAC_PRI_TYPE = "P"
            If (mq2asy And &H2) = &H2 Then newrow.SMALL_OPAC_PRI_TYPE = "Q"
            If (mq2asy And &H3) = &H3 Then newrow.SMALL_OPAC_PRI_TYPE = "R"
            If (mq2asy And &H4) = &H4 Then newrow.SMALL_OPAC_PRI_TYPE = "S"
            If (mq2asy And &H5) = &H5 Then newrow.SMALL_OPAC_PRI_TYPE = "T"
            If (mq2asy And &H6) = &H6 Then newrow.SMALL_OPAC_PRI_TYPE = "U"
            ' The secondary type uses the same matching shifted left by four bits. For example,
            ' "100000" is &H20, which matches only that test and gives "Q".
            If (mq2asy And &H10) = &H10 Then newrow.SMALL_OPAC_SEC_TYPE = "P"
            If (mq2asy And &H20) = &H20 Then newrow.SMALL_OPAC_SEC_TYPE = "Q"
            If (mq2asy And &H30) = &H30 Then newrow.SMALL_OPAC_SEC_TYPE = "R"
            If (mq2asy And &H40) = &H40 Then newrow.SMALL_OPAC_SEC_TYPE = "S"
            If (mq2asy And &H50) = &H50 Then newrow.SMALL_OPAC_SEC_TYPE = "T"
            If (mq2asy And &H60) = &H60 Then newrow.SMALL_OPAC_SEC_TYPE = "U"
            ' Zone numbers do not follow bit order: the right zones use bits 8, 10 and 12, and the
            ' left zones use bits 9, 11 and 13. For example, &H500 sets both SMALL_OPAC_ZONE_UR
            ' "1" and SMALL_OPAC_ZONE_MR "2".
            If (mq2asy And &H100) > 0 Then newrow.SMALL_OPAC_ZONE_UR = "1"
            If (mq2asy And &H400) > 0 Then newrow.SMALL_OPAC_ZONE_MR = "2"
            If (mq2asy And &H1000) > 0 Then newrow.SMALL_OPAC_ZONE_LR = "3"
            If (mq2asy And &H200) > 0 Then newrow.SMALL_OPAC_ZONE_UL = "4"
            If (mq2asy And &H800) > 0 Then newrow.SMALL_OPAC_ZONE_ML = "5"
            If (mq2asy And &H2000) > 0 Then newrow.SMALL_OPAC_ZONE_LL = "6"

            ' The four category bits are matched with overlapping masks, and the last test that
            ' passes wins. A field of 3 (&H30000) passes "0-", "00" and "01", ending as "01". A
            ' field of 12 (&HC0000) passes &H40000, &H80000 and &HC0000, ending as "3+".
            If (mq2asy And &H10000) = &H10000 Then newrow.SMALL_OPAC_CATEGORY = "0-"
            If (mq2asy And &H20000) = &H20000 Then newrow.SMALL_OPAC_CATEGORY = "00"
            If (mq2asy And &H30000) = &H30000 Then newrow.SMALL_OPAC_CATEGORY = "01"

            If (mq2asy And &H40000) = &H40000 Then newrow.SMALL_OPAC_CATEGORY = "10"
            If (mq2asy And &H50000) = &H50000 Then newrow.SMALL_OPAC_CATEGORY = "11"
            If (mq2asy And &H60000) = &H60000 Then newrow.SMALL_OPAC_CATEGORY = "12"

            If (mq2asy And &H70000) = &H70000 Then newrow.SMALL_OPAC_CATEGORY = "21"
            If (mq2asy And &H80000) = &H80000 Then newrow.SMALL_OPAC_CATEGORY = "22"
            If (mq2asy And &H90000) = &H90000 Then newrow.SMALL_OPAC_CATEGORY = "23"

            If (mq2asy And &HA0000) = &HA0000 Then newrow.SMALL_OPAC_CATEGORY = "32"
            If (mq2asy And &HB0000) = &HB0000 Then newrow.SMALL_OPAC_CATEGORY = "33"
            If (mq2asy And &HC0000) = &HC0000 Then newrow.SMALL_OPAC_CATEGORY = "3+"


            ' The stage uses the same overlapping-mask scheme on bits 20-22. A field of 3 passes
            ' "O", "A" and "B", so it ends as "B". A field of 4 passes only the &H400000 test and
            ' gives "C".
            If (mq2asy And &H100000) = &H100000 Then newrow.LARGE_OPAC_STAGE = "O"
            If (mq2asy And &H200000) = &H200000 Then newrow.LARGE_OPAC_STAGE = "A"
            If (mq2asy And &H300000) = &H300000 Then newrow.LARGE_OPAC_STAGE = "B"
            If (mq2asy And &H400000) = &H400000 Then newrow.LARGE_OPAC_STAGE = "C"

            ' Q3A is coded like Q2A, mapping 1 to "Y", 2 to "" and an explicit 0 to "N", with a
            ' blank field left unassigned. Unlike Q2A, this field is parsed directly as 16 bits.
            Dim mq3 As UInt16 = Convert.ToUInt16("0" & nrow.Item("AnyPleuralAbnormalities").ToString, 2)
            If (mq3 = 1) Then
                newrow.Q3A = "Y"
            End If
            If (mq3 = 0) And nrow.Item("AnyPleuralAbnormalities").ToString <> "" Then
                newrow.Q3A = "N"
            End If
            If (mq3 = 2) Then
                newrow.Q3A = ""
            End If

            ' Each site has its own nibble: profile uses bits 0-2, face bits 4-6, diaphragm bits
            ' 8-10 and other bits 12-14. Within a nibble, the low bit means "O", the next "R" and
            ' the third "L". For example, a profile of "110" (6) sets "R", then "L", then "RL".
            uPlaqueSites = Convert.ToUInt16("0" & nrow.Item("PleuralPlaqueSites").ToString, 2)
            If (uPlaqueSites And &H1) > 0 Then newrow.PLEURAL_SITE_PROFILE = "O"
            If (uPlaqueSites And &H2) > 0 Then newrow.PLEURAL_SITE_PROFILE = "R"
            If (uPlaqueSites And &H4) > 0 Then newrow.PLEURAL_SITE_PROFILE = "L"
            ' This combined test must stay after the single-side tests, or the "L" assignment
            ' would overwrite "RL".
            If ((uPlaqueSites And &H4) > 0 And (uPlaqueSites And &H2) > 0) Then newrow.PLEURAL_SITE_PROFILE = "RL"

            If (uPlaqueSites And &H10) > 0 Then newrow.PLEURAL_SITE_FACE = "O"
            If (uPlaqueSites And &H20) > 0 Then newrow.PLEURAL_SITE_FACE = "R"
            If (uPlaqueSites And &H40) > 0 Then newrow.PLEURAL_SITE_FACE = "L"
            If ((uPlaqueSites And &H40) > 0 And (uPlaqueSites And &H20) > 0) Then newrow.PLEURAL_SITE_FACE = "RL"

            If (uPlaqueSites And &H100) > 0 Then newrow.PLEURAL_SITE_DIAPHRAGM = "O"
            If (uPlaqueSites And &H200) > 0 Then newrow.PLEURAL_SITE_DIAPHRAGM = "R"
            If (uPlaqueSites And &H400) > 0 Then newrow.PLEURAL_SITE_DIAPHRAGM = "L"
            If ((uPlaqueSites And &H400) > 0 And (uPlaqueSites And &H200) > 0) Then newrow.PLEURAL_SITE_DIAPHRAGM = "RL"

            If (uPlaqueSites And &H1000) > 0 Then newrow.PLEURAL_SITE_OTHER = "O"
            If (uPlaqueSites And &H2000) > 0 Then newrow.PLEURAL_SITE_OTHER = "R"
            If (uPlaqueSites And &H4000) > 0 Then newrow.PLEURAL_SITE_OTHER = "L"
            If ((uPlaqueSites And &H4000) > 0 And (uPlaqueSites And &H2000) > 0) Then newrow.PLEURAL_SITE_OTHER = "RL"

            ' The same variable is reassigned below for diffuse calcification, so its value here is
            ' never carried over.
            uCalcificationSites = Convert.ToUInt16("0" & nrow.Item("PleuralCalcificationSites").ToString, 2)
            ' Calcification sites use the same nibble layout and the same ordering as plaque
            ' sites, including the final "RL" override in each nibble.
            If (uCalcificationSites And &H1) > 0 Then newrow.PLEURAL_CALC_PROFILE = "O"
            If (uCalcificationSites And &H2) > 0 Then newrow.PLEURAL_CALC_PROFILE = "R"
            If (uCalcificationSites And &H4) > 0 Then newrow.PLEURAL_CALC_PROFILE = "L"
            If ((uCalcificationSites And &H4) > 0 And (uCalcificationSites And &H2) > 0) Then newrow.PLEURAL_CALC_PROFILE = "RL"

            If (uCalcificationSites And &H10) > 0 Then newrow.PLEURAL_CALC_FACE = "O"
            If (uCalcificationSites And &H20) > 0 Then newrow.PLEURAL_CALC_FACE = "R"
            If (uCalcificationSites And &H40) > 0 Then newrow.PLEURAL_CALC_FACE = "L"
            If ((uCalcificationSites And &H40) > 0 And (uCalcificationSites And &H20) > 0) Then newrow.PLEURAL_CALC_FACE = "RL"

            If (uCalcificationSites And &H100) > 0 Then newrow.PLEURAL_CALC_DIAPHRAGM = "O"
            If (uCalcificationSites And &H200) > 0 Then newrow.PLEURAL_CALC_DIAPHRAGM = "R"
            If (uCalcificationSites And &H400) > 0 Then newrow.PLEURAL_CALC_DIAPHRAGM = "L"
            If ((uCalcificationSites And &H400) > 0 And (uCalcificationSites And &H200) > 0) Then newrow.PLEURAL_CALC_DIAPHRAGM = "RL"

            If (uCalcificationSites And &H1000) > 0 Then newrow.PLEURAL_CALC_OTHER = "O"
            If (uCalcificationSites And &H2000) > 0 Then newrow.PLEURAL_CALC_OTHER = "R"
            If (uCalcificationSites And &H4000) > 0 Then newrow.PLEURAL_CALC_OTHER = "L"
            If ((uCalcificationSites And &H4000) > 0 And (uCalcificationSites And &H2000) > 0) Then newrow.PLEURAL_CALC_OTHER = "RL"

            ' The right side sits in the low byte, with bit 0 for "O", bit 1 for "R" and bits 4-6
            ' for grades 1-3. The left side mirrors this in the high byte using bits 8, 9 and
            ' 12-14. For example, "100010" (&H22) gives PLEURAL_EXTENT_R "R" and
            ' PLEURAL_EXTENT_R_123 "2".
            uPlaqueExtent = Convert.ToUInt16("0" & nrow.Item("PlaqueExtent").ToString, 2)
            If (uPlaqueExtent And &H1) > 0 Then newrow.PLEURAL_EXTENT_R = "O"
            If (uPlaqueExtent And &H2) > 0 Then newrow.PLEURAL_EXTENT_R = "R"
            If (uPlaqueExtent And &H10) > 0 Then newrow.PLEURAL_EXTENT_R_123 = "1"
            If (uPlaqueExtent And &H20) > 0 Then newrow.PLEURAL_EXTENT_R_123 = "2"
            If (uPlaqueExtent And &H40) > 0 Then newrow.PLEURAL_EXTENT_R_123 = "3"

            If (uPlaqueExtent And &H100) > 0 Then newrow.PLEURAL_EXTENT_L = "O"
            If (uPlaqueExtent And &H200) > 0 Then newrow.PLEURAL_EXTENT_L = "L"
            If (uPlaqueExtent And &H1000) > 0 Then newrow.PLEURAL_EXTENT_L_123 = "1"
            If (uPlaqueExtent And &H2000) > 0 Then newrow.PLEURAL_EXTENT_L_123 = "2"
            If (uPlaqueExtent And &H4000) > 0 Then newrow.PLEURAL_EXTENT_L_123 = "3"

            ' Width uses the same byte layout as extent, with grades A, B and C in place of 1-3.
            ' Again, the highest set grade bit wins within each side.
            Dim uPlaqueWidth As UInt16 = Convert.ToUInt16("0" & nrow.Item("PlaqueWidth").ToString, 2)
            If (uPlaqueWidth And &H1) > 0 Then newrow.PLEURAL_WIDTH_R = "O"
            If (uPlaqueWidth And &H2) > 0 Then newrow.PLEURAL_WIDTH_R = "R"
            If (uPlaqueWidth And &H10) > 0 Then newrow.PLEURAL_WIDTH_R_ABC = "A"
            If (uPlaqueWidth And &H20) > 0 Then newrow.PLEURAL_WIDTH_R_ABC = "B"
            If (uPlaqueWidth And &H40) > 0 Then newrow.PLEURAL_WIDTH_R_ABC = "C"
            If (uPlaqueWidth And &H100) > 0 Then newrow.PLEURAL_WIDTH_L = "O"
            If (uPlaqueWidth And &H200) > 0 Then newrow.PLEURAL_WIDTH_L = "L"
            If (uPlaqueWidth And &H1000) > 0 Then newrow.PLEURAL_WIDTH_L_ABC = "A"
            If (uPlaqueWidth And &H2000) > 0 Then newrow.PLEURAL_WIDTH_L_ABC = "B"
            If (uPlaqueWidth And &H4000) > 0 Then newrow.PLEURAL_WIDTH_L_ABC = "C"

            ' Bit 0 gives "N", bit 1 "R" and bit 2 "L", and "RL" replaces the result when both
            ' side bits are set. If bits 0 and 1 are both set, "R" wins over "N".
            uCostophrenicAngle = Convert.ToUInt16("0" & nrow.Item("CostophrenicAngleOblit").ToString, 2)
            If (uCostophrenicAngle And &H1) > 0 Then newrow.Q3C = "N"
            If (uCostophrenicAngle And &H2) > 0 Then newrow.Q3C = "R"
            If (uCostophrenicAngle And &H4) > 0 Then newrow.Q3C = "L"

            If ((uCostophrenicAngle And &H2) > 0 And (uCostophrenicAngle And &H4) > 0) Then newrow.Q3C = "RL"

            ' Only the profile and face nibbles are decoded for diffuse thickening. Any bit from 8
            ' upward parses without error but has no effect.
            uThickeningSites = Convert.ToUInt16("0" & nrow.Item("PleuralThickeningSites").ToString, 2)
            If (uThickeningSites And &H1) > 0 Then newrow.DIFFUSE_SITE_PROFILE = "O"
            If (uThickeningSites And &H2) > 0 Then newrow.DIFFUSE_SITE_PROFILE = "R"
            If (uThickeningSites And &H4) > 0 Then newrow.DIFFUSE_SITE_PROFILE = "L"

            If ((uThickeningSites And &H4) > 0 And (uThickeningSites And &H2) > 0) Then newrow.DIFFUSE_SITE_PROFILE = "RL"

            If (uThickeningSites And &H10) > 0 Then newrow.DIFFUSE_SITE_FACE = "O"
            If (uThickeningSites And &H20) > 0 Then newrow.DIFFUSE_SITE_FACE = "R"
            If (uThickeningSites And &H40) > 0 Then newrow.DIFFUSE_SITE_FACE = "L"
            If ((uThickeningSites And &H40) > 0 And (uThickeningSites And &H20) > 0) Then newrow.DIFFUSE_SITE_FACE = "RL"

            ' The variable now receives the diffuse calcification sites, decoded over the same two
            ' nibbles as thickening sites.
            uCalcificationSites = Convert.ToUInt16("0" & nrow.Item("ThickenCalcificationSites").ToString, 2)
            If (uCalcificationSites And &H1) > 0 Then newrow.DIFFUSE_CALC_PROFILE = "O"
            If (uCalcificationSites And &H2) > 0 Then newrow.DIFFUSE_CALC_PROFILE = "R"
            If (uCalcificationSites And &H4) > 0 Then newrow.DIFFUSE_CALC_PROFILE = "L"
            If ((uCalcificationSites And &H4) > 0 And (uCalcificationSites And &H2) > 0) Then newrow.DIFFUSE_CALC_PROFILE = "RL"

            If (uCalcificationSites And &H10) > 0 Then newrow.DIFFUSE_CALC_FACE = "O"
            If (uCalcificationSites And &H20) > 0 Then newrow.DIFFUSE_CALC_FACE = "R"
            If (uCalcificationSites And &H40) > 0 Then newrow.DIFFUSE_CALC_FACE = "L"
            If ((uCalcificationSites And &H40) > 0 And (uCalcificationSites And &H20) > 0) Then newrow.DIFFUSE_CALC_FACE = "RL"


            ' Diffuse extent follows the pleural extent layout exactly, with the right side in the
            ' low byte and the left side in the high byte.
            Dim uThickeningExtent As UInt16 = Convert.ToUInt16("0" & nrow.Item("ThickeningExtent").ToString, 2)
            If (uThickeningExtent And &H1) > 0 Then newrow.DIFFUSE_EXTENT_R = "O"
            If (uThickeningExtent And &H2) > 0 Then newrow.DIFFUSE_EXTENT_R = "R"
            If (uThickeningExtent And &H10) > 0 Then newrow.DIFFUSE_EXTENT_R_123 = "1"
            If (uThickeningExtent And &H20) > 0 Then newrow.DIFFUSE_EXTENT_R_123 = "2"
            If (uThickeningExtent And &H40) > 0 Then newrow.DIFFUSE_EXTENT_R_123 = "3"
            If (uThickeningExtent And &H100) > 0 Then newrow.DIFFUSE_EXTENT_L = "O"
            If (uThickeningExtent And &H200) > 0 Then newrow.DIFFUSE_EXTENT_L = "L"
            If (uThickeningExtent And &H1000) > 0 Then newrow.DIFFUSE_EXTENT_L_123 = "1"
            If (uThickeningExtent And &H2000) > 0 Then newrow.DIFFUSE_EXTENT_L_123 = "2"
            If (uThickeningExtent And &H4000) > 0 Then newrow.DIFFUSE_EXTENT_L_123 = "3"


            ' Diffuse width follows the pleural width layout, using A, B and C grades per side.
            Dim uThickeningWidth As UInt16 = Convert.ToUInt16("0" & nrow.Item("ThickeningWidth").ToString, 2)
            If (uThickeningWidth And &H1) > 0 Then newrow.DIFFUSE_WIDTH_R = "O"
            If (uThickeningWidth And &H2) > 0 Then newrow.DIFFUSE_WIDTH_R = "R"
            If (uThickeningWidth And &H10) > 0 Then newrow.DIFFUSE_WIDTH_R_ABC = "A"
            If (uThickeningWidth And &H20) > 0 Then newrow.DIFFUSE_WIDTH_R_ABC = "B"
            If (uThickeningWidth And &H40) > 0 Then newrow.DIFFUSE_WIDTH_R_ABC = "C"
            If (uThickeningWidth And &H100) > 0 Then newrow.DIFFUSE_WIDTH_L = "O"
            If (uThickeningWidth And &H200) > 0 Then newrow.DIFFUSE_WIDTH_L = "L"
            If (uThickeningWidth And &H1000) > 0 Then newrow.DIFFUSE_WIDTH_L_ABC = "A"
            If (uThickeningWidth And &H2000) > 0 Then newrow.DIFFUSE_WIDTH_L_ABC = "B"
            If (uThickeningWidth And &H4000) > 0 Then newrow.DIFFUSE_WIDTH_L_ABC = "C"


            ' Coded like Q2A: 1 maps to Y, 0 to N and 2 to an empty string. A blank field or other
            ' values leave Q4A unassigned. Q4A is set independently of OTHER_DISEASES.
            Dim mOtherabnormality As UInt16 = Convert.ToUInt16("0" & nrow.Item("AnyOtherAbnormalities").ToString, 2)
            If (mOtherabnormality = 1) Then
                newrow.Q4A = "Y"
            End If
            If (mOtherabnormality = 0) And nrow.Item("AnyOtherAbnormalities").ToString <> "" Then
                newrow.Q4A = "N"
            End If
            If (mOtherabnormality = 2) Then
                newrow.Q4A = ""
            End If

            ' Bits 0-27 each map to one symbol flag, which needs the 32-bit parse. Bits 28-31
            ' parse without error but set nothing.
            Dim uOtherSymbols As UInt32 = Convert.ToUInt32("0" & nrow.Item("OtherSymbols").ToString, 2)
            If (uOtherSymbols And &H1) > 0 Then newrow.OTHER_SYMBOLS_AA = "Y"
            If (uOtherSymbols And &H2) > 0 Then newrow.OTHER_SYMBOLS_AT = "Y"
            If (uOtherSymbols And &H4) > 0 Then newrow.OTHER_SYMBOLS_AX = "Y"
            If (uOtherSymbols And &H8) > 0 Then newrow.OTHER_SYMBOLS_BU = "Y"
            If (uOtherSymbols And &H10) > 0 Then newrow.OTHER_SYMBOLS_CA = "Y"
            If (uOtherSymbols And &H20) > 0 Then newrow.OTHER_SYMBOLS_CG = "Y"
            If (uOtherSymbols And &H40) > 0 Then newrow.OTHER_SYMBOLS_CN = "Y"
            If (uOtherSymbols And &H80) > 0 Then newrow.OTHER_SYMBOLS_CO = "Y"
            If (uOtherSymbols And &H100) > 0 Then newrow.OTHER_SYMBOLS_CP = "Y"
            If (uOtherSymbols And &H200) > 0 Then newrow.OTHER_SYMBOLS_CV = "Y"
            If (uOtherSymbols And &H400) > 0 Then newrow.OTHER_SYMBOLS_DI = "Y"
            If (uOtherSymbols And &H800) > 0 Then newrow.OTHER_SYMBOLS_EF = "Y"
            If (uOtherSymbols And &H1000) > 0 Then newrow.OTHER_SYMBOLS_EM = "Y"
            If (uOtherSymbols And &H2000) > 0 Then newrow.OTHER_SYMBOLS_ES = "Y"
            If (uOtherSymbols And &H4000) > 0 Then newrow.OTHER_SYMBOLS_FR = "Y"
            If (uOtherSymbols And &H8000) > 0 Then newrow.OTHER_SYMBOLS_HI = "Y"
            If (uOtherSymbols And &H10000) > 0 Then newrow.OTHER_SYMBOLS_HO = "Y"
            If (uOtherSymbols And &H20000) > 0 Then newrow.OTHER_SYMBOLS_ID = "Y"
            If (uOtherSymbols And &H40000) > 0 Then newrow.OTHER_SYMBOLS_IH = "Y"
            If (uOtherSymbols And &H80000) > 0 Then newrow.OTHER_SYMBOLS_KL = "Y"
            If (uOtherSymbols And &H100000) > 0 Then newrow.OTHER_SYMBOLS_ME = "Y"
            If (uOtherSymbols And &H200000) > 0 Then newrow.OTHER_SYMBOLS_PA = "Y"
            If (uOtherSymbols And &H400000) > 0 Then newrow.OTHER_SYMBOLS_PB = "Y"
            If (uOtherSymbols And &H800000) > 0 Then newrow.OTHER_SYMBOLS_PI = "Y"
            If (uOtherSymbols And &H1000000) > 0 Then newrow.OTHER_SYMBOLS_PX = "Y"
            If (uOtherSymbols And &H2000000) > 0 Then newrow.OTHER_SYMBOLS_RA = "Y"
            If (uOtherSymbols And &H4000000) > 0 Then newrow.OTHER_SYMBOLS_RP = "Y"
            If (uOtherSymbols And &H8000000) > 0 Then newrow.OTHER_SYMBOLS_TB = "Y"


            ' A null status is written as an explicit empty string instead of being left
            ' unassigned.
            If nrow.IsPhysicianNotificationStatusNull = True Then
                newrow.SEE_DR = ""
            Else

                ' Only bits 18 and 19 are read, and "N" wins if both are set. Any other value
                ' keeps the "" assigned just before the tests.
                Dim mseedr As UInt32 = Convert.ToUInt32("0" & nrow.Item("PhysicianNotificationStatus").ToString, 2)
                newrow.SEE_DR = ""
                If (mseedr And &H40000) > 0 _
                    Then newrow.SEE_DR = "Y"
                If (mseedr And &H80000) > 0 _
                    Then newrow.SEE_DR = "N"
            End If

            ' Bits 0-17 each set one disease flag. Flags are only ever set to "Y", never to "N".
            Dim uOt As UInt32 = Convert.ToUInt32("0" & nrow.Item("OtherAbnormalities").ToString, 2)
            If (uOt And &H1) > 0 Then newrow.OTHER_DISEASES_EVENTRATION = "Y"
            If (uOt And &H2) > 0 Then newrow.OTHER_DISEASES_HIATAL_HERNIA = "Y"
            If (uOt And &H4) > 0 Then newrow.OTHER_DISEASES_BRONCHOVASCULAR = "Y"
            If (uOt And &H8) > 0 Then newrow.OTHER_DISEASES_HYPERINFLATION = "Y"
            If (uOt And &H10) > 0 Then newrow.OTHER_DISEASES_BONY_CHEST_CAGE = "Y"
            If (uOt And &H20) > 0 Then newrow.OTHER_DISEASES_FRACTURE_HEALED = "Y"
            If (uOt And &H40) > 0 Then newrow.OTHER_DISEASES_FRACTURE_NONHEALED = "Y"
            If (uOt And &H80) > 0 Then newrow.OTHER_DISEASES_SCOLIOSIS = "Y"
            If (uOt And &H100) > 0 Then newrow.OTHER_DISEASES_VERTEBRAL_COLUMN = "Y"
            If (uOt And &H200) > 0 Then newrow.OTHER_DISEASES_AZYGOS_LOBE = "Y"
            If (uOt And &H400) > 0 Then newrow.OTHER_DISEASES_LUNG_DENSITY = "Y"
            If (uOt And &H800) > 0 Then newrow.OTHER_DISEASES_INFILTRATE = "Y"
            If (uOt And &H1000) > 0 Then newrow.OTHER_DISEASES_NODULAR_LESION = "Y"
            If (uOt And &H2000) > 0 Then newrow.OTHER_DISEASES_FOREIGN_BODY = "Y"
            If (uOt And &H4000) > 0 Then newrow.OTHER_DISEASES_POST_SURGICAL = "Y"
            If (uOt And &H8000) > 0 Then newrow.OTHER_DISEASES_CYST = "Y"
            If (uOt And &H10000) > 0 Then newrow.OTHER_DISEASES_AORTA_ANOMALY = "Y"
            If (uOt And &H20000) > 0 Then newrow.OTHER_DISEASES_VASCULAR = "Y"

            ' Any non-zero value sets the summary flag, including bits above 17 that have no
            ' column of their own. A zero or blank field leaves OTHER_DISEASES unassigned.
            If uOt > 0 Then
                newrow.OTHER_DISEASES = "Y"
            End If

            ' The comment text is copied independently of the summary flag.
            newrow.OTHER_COMMENTS = nrow.Item("OtherAbnormalitiesComments").ToString

            ' The remaining fields are copied as plain text. Their dates and times stay strings,
            ' unlike the three parsed dates near the top.
            newrow.PatientLastName = nrow.Item("PatientLastName").ToString
            newrow.PatientFirstName = nrow.Item("PatientFirstName").ToString
            newrow.PatientID = nrow.Item("PatientID").ToString
            newrow.PatientsBirthDate = nrow.Item("PatientsBirthDate").ToString
            newrow.PatientsSex = nrow.Item("PatientsSex").ToString
            newrow.PatientComments = nrow.Item("PatientComments").ToString
            newrow.StudyDate = nrow.Item("StudyDate").ToString
            newrow.StudyTime = nrow.Item("StudyTime").ToString
            newrow.AccessionNumber = nrow.Item("AccessionNumber").ToString
            newrow.ReferringPhysiciansName = nrow.Item("ReferringPhysiciansName").ToString
            newrow.InstitutionName = nrow.Item("InstitutionName").ToString
            newrow.StudyID = nrow.Item("StudyID").ToString
            newrow.StudyDescription = nrow.Item("StudyDescription").ToString
            newrow.Modality = nrow.Item("Modality").ToString
            newrow.SeriesNumber = nrow.Item("SeriesNumber").ToString
            newrow.Laterality = nrow.Item("Laterality").ToString
            newrow.SeriesDate = nrow.Item("SeriesDate").ToString
            newrow.SeriesTime = nrow.Item("SeriesTime").ToString
            newrow.ProtocolName = nrow.Item("ProtocolName").ToString
            newrow.SeriesDescription = nrow.Item("SeriesDescription").ToString
            newrow.BodyPartExamined = nrow.Item("BodyPartExamined").ToString
            newrow.PatientPosition = nrow.Item("PatientPosition").ToString
            newrow.PatientOrientation = nrow.Item("PatientOrientation").ToString
            newrow.InstanceNumber = nrow.Item("InstanceNumber").ToString
            newrow.ContentDate = nrow.Item("ContentDate").ToString
            newrow.ContentTime = nrow.Item("ContentTime").ToString
            newrow.AcquisitionNumber = nrow.Item("AcquisitionNumber").ToString
            newrow.ImageType = nrow.Item("ImageType").ToString
            newrow.InstanceCreationDate = nrow.Item("InstanceCreationDate").ToString
            newrow.InstanceCreationTime = nrow.Item("InstanceCreationTime").ToString
            newrow.AcquisitionDate = nrow.Item("AcquisitionDate").ToString
            newrow.AcquisitionTime = nrow.Item("AcquisitionTime").ToString
            newrow.SamplesPerPixel = nrow.Item("SamplesPerPixel").ToString
            newrow.PhotometricInterpretation = nrow.Item("PhotometricInterpretation").ToString
            newrow.Rows = nrow.Item("Rows").ToString
            newrow.Columns = nrow.Item("Columns").ToString
            newrow.PixelAspectRatio = nrow.Item("PixelAspectRatio").ToString
            newrow.BitsAllocated = nrow.Item("BitsAllocated").ToString
            newrow.BitsStored = nrow.Item("BitsStored").ToString
            newrow.HighBit = nrow.Item("HighBit").ToString
            newrow.PixelREpresentation = nrow.Item("PixelREpresentation").ToString
            newrow.WindowCenter = nrow.Item("WindowCenter").ToString
            newrow.WindowWidth = nrow.Item("WindowWidth").ToString
            newrow.StudyInstanceUID = nrow.Item("StudyInstanceUID").ToString
            newrow.SeriesInstanceUID = nrow.Item("SeriesInstanceUID").ToString
            newrow.SOPInstanceUID = nrow.Item("SOPInstanceUID").ToString
            ' This is the one copy whose source and target names differ: AE_Title is stored in
            ' AETitle.
            newrow.AETitle = nrow.Item("AE_Title").ToString
            newrow.AdjustedWindowWidth = nrow.Item("AdjustedWindowWidth").ToString
            newrow.AdjustedWindowCenter = nrow.Item("AdjustedWindowCenter").ToString
            newrow.MaxGrayscaleValue = nrow.Item("MaxGrayscaleValue").ToString
            newrow.AdjustedGamma = nrow.Item("AdjustedGamma").ToString
            newrow.TimeStudyFirstOpened = nrow.Item("TimeStudyFirstOpened").ToString
            newrow.TimeReportApproved = nrow.Item("TimeReportApproved").ToString

            newrow.ClientCity = nrow.Item("ClientCity").ToString
            newrow.ClientName = nrow.Item("ClientName").ToString
            newrow.ClientOtherContactInfo = nrow.Item("ClientOtherContactInfo").ToString
            newrow.ClientPhone = nrow.Item("ClientPhone").ToString
            newrow.ClientState = nrow.Item("ClientState").ToString
            newrow.ClientStreetAddress = nrow.Item("ClientStreetAddress").ToString
            newrow.ClientZipCode = nrow.Item("ClientZipCode").ToString

            ' The row joins the table only at the Add call. An exception earlier in this iteration
            ' therefore leaves no half-filled row behind, while rows from previous iterations
            ' remain.
            newrow.EndEdit()
            DsBViewerExport.DE_BTESTS.AddDE_BTESTSRow(newrow)

        Next


    End Sub

End Class
