''' <summary>
''' Loads reports through frmMain, parses them into DE_BTESTS and checks how coded report fields
''' become export columns. The reports are either the three stubs or copies of
''' Garcia_Rosa_P-1002.csv changed by WriteReport. Bit-coded fields are written as binary digit
''' strings made with Convert.ToString(value, 2). Each test gives its reports different PatientIDs
''' so that Parsed can find every row.
''' </summary>
Public Class ParseTests

    ''' <summary>
    ''' Single throws if no row or more than one row has the ID, so a missing or repeated parse
    ''' fails the test here.
    ''' </summary>
    Private Shared Function Parsed(ByVal open As OpenForm, ByVal patientId As String) As BViewerExport.dsBViewerExport.DE_BTESTSRow
        Return open.Form.DsBViewerExport.DE_BTESTS.Single(Function(row) row.PatientID = patientId)
    End Function

    <Fact>
    Public Sub ParseTurnsEachLoadedReportIntoOneExportRow()
        Using open As New OpenForm()
            open.AddStubReports()
            open.Form.tsbtnLoad.PerformClick()
            open.Form.tsbtnParseReports.PerformClick()

            ' One DE_BTESTS row for each loaded report.
            Assert.Equal(3, open.Form.DsBViewerExport.DE_BTESTS.Count)
            Dim miller = Parsed(open, "P-1001")
            Assert.Equal("Smith", miller.ReaderLastName)
            Assert.Equal(New Date(2026, 3, 2), miller.XRAY_DATE)
            ' A comment holding a comma comes through whole, because the stub quotes it.
            Assert.Equal({"B", "Y", "P", "Q", "11", "RL", "R", "Y", "Old rib fracture, healed"},
                         {miller.READ_TYPE, miller.Q2A, miller.SMALL_OPAC_PRI_TYPE, miller.SMALL_OPAC_SEC_TYPE, miller.SMALL_OPAC_CATEGORY, miller.PLEURAL_SITE_PROFILE, miller.PLEURAL_SITE_FACE, miller.OTHER_DISEASES_FRACTURE_HEALED, miller.OTHER_COMMENTS})
            Dim brown = Parsed(open, "P-1003")
            Assert.Equal({"P", "2", "Y", "Y", "Y", "Y"},
                         {brown.READ_TYPE, brown.FILM_QUALITY, brown.UNREAD_OVEREXPOSED, brown.OTHER_SYMBOLS_AA, brown.OTHER_DISEASES_NODULAR_LESION, brown.SEE_DR})
            ' Garcia's stub has nothing abnormal, so Q2A reads "N".
            Assert.Equal("N", Parsed(open, "P-1002").Q2A)
        End Using
    End Sub

    <Fact>
    Public Sub OverlappingCodesEndOnTheLastTestThatMatches()
        Using open As New OpenForm()
            ' Primary type 3 (R), category 9 (23) and stage 3 (B); then category 12 (3+) and stage 4 (C).
            open.WriteReport("a.csv", "PatientID=a", "TypeOfReading=11", "ParenchymalAbnormalities=" & Convert.ToString(&H390003, 2),
                             "PleuralPlaqueSites=" & Convert.ToString(&H3, 2), "CostophrenicAngleOblit=110")
            open.WriteReport("b.csv", "PatientID=b", "TypeOfReading=111", "ParenchymalAbnormalities=" & Convert.ToString(&H4C0000, 2),
                             "PleuralCalcificationSites=" & Convert.ToString(&H6000, 2), "CostophrenicAngleOblit=10")
            open.Form.tsbtnLoad.PerformClick()
            open.Form.tsbtnParseReports.PerformClick()

            Dim a = Parsed(open, "a")
            ' Each overlapping code resolves to the value its last matching test gives.
            Assert.Equal({"B", "R", "23", "B", "R", "RL"}, {a.READ_TYPE, a.SMALL_OPAC_PRI_TYPE, a.SMALL_OPAC_CATEGORY, a.LARGE_OPAC_STAGE, a.PLEURAL_SITE_PROFILE, a.Q3C})
            Dim b = Parsed(open, "b")
            Assert.Equal({"P", "3+", "C", "RL", "R"}, {b.READ_TYPE, b.SMALL_OPAC_CATEGORY, b.LARGE_OPAC_STAGE, b.PLEURAL_CALC_OTHER, b.Q3C})
        End Using
    End Sub

    <Fact>
    Public Sub SeeDrAndOtherDiseasesFollowTheirFlags()
        Using open As New OpenForm()
            ' Report a's notification value is b's value plus &H80000, and that extra bit turns
            ' SEE_DR from "Y" into "N".
            open.WriteReport("a.csv", "PatientID=a", "PhysicianNotificationStatus=" & Convert.ToString(&HC0000, 2), "OtherAbnormalities=" & Convert.ToString(&H40000, 2))
            open.WriteReport("b.csv", "PatientID=b", "PhysicianNotificationStatus=" & Convert.ToString(&H40000, 2))
            open.Form.tsbtnLoad.PerformClick()
            open.Form.tsbtnParseReports.PerformClick()

            Dim a = Parsed(open, "a")
            Assert.Equal("N", a.SEE_DR)
            Assert.Equal("Y", a.OTHER_DISEASES)
            ' The OtherAbnormalities flag sets only the summary OTHER_DISEASES and leaves the
            ' vascular column unset.
            Assert.True(a.IsOTHER_DISEASES_VASCULARNull())
            Dim b = Parsed(open, "b")
            Assert.Equal("Y", b.SEE_DR)
            ' Report b has no OtherAbnormalities change, so OTHER_DISEASES stays unset rather than
            ' "N".
            Assert.True(b.IsOTHER_DISEASESNull())
        End Using
    End Sub

    <Fact>
    Public Sub ABlankCodedFieldLeavesItsColumnsUnsetAndTheOtherReportsParse()
        Using open As New OpenForm()
            ' Blank values replace the stub's codes for these three fields only.
            open.WriteReport("a.csv", "PatientID=a", "TypeOfReading=", "AnyParenchymalAbnorm=", "OtherSymbols=")
            open.WriteReport("b.csv", "PatientID=b")
            open.Form.tsbtnLoad.PerformClick()
            open.Form.tsbtnParseReports.PerformClick()

            Dim a = Parsed(open, "a")
            Assert.True(a.IsREAD_TYPENull())
            Assert.True(a.IsQ2ANull())
            Assert.True(a.IsOTHER_SYMBOLS_AANull())
            ' Q3A comes from fields left as in the stub, so it still parses to "N".
            Assert.Equal("N", a.Q3A)
            ' A blank field in report a does not stop report b from parsing.
            Assert.Equal("A", Parsed(open, "b").READ_TYPE)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnparseableDateIsLeftUnset()
        Using open As New OpenForm()
            ' One date can't be parsed and the other is in year-month-day form.
            open.WriteReport("a.csv", "DateOfRadiograph=not a date", "DateOfReading=2026-03-05")
            open.Form.tsbtnLoad.PerformClick()
            open.Form.tsbtnParseReports.PerformClick()

            Dim row = open.Form.DsBViewerExport.DE_BTESTS.Single()
            Assert.True(row.IsXRAY_DATENull())
            ' The readable date still parses even though the other date in the same report failed.
            Assert.Equal(New Date(2026, 3, 5), row.READ_DATE)
        End Using
    End Sub

End Class
