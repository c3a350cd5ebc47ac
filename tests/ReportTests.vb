Imports System.Drawing

''' <summary>Each report, as a host runs it: its DataSet in, its document out.</summary>
Public Class ReportTests

    ''' <summary>
    ''' Shared ReadOnly, so each palette colour is turned into its HTML string once. The priority
    ''' and time-plan charts are expected to print exactly these strings in each point's colour
    ''' column.
    ''' </summary>
    Private Shared ReadOnly High As String = ColorTranslator.ToHtml(ReportsLookAndFeel.PaletteEntryHigh.Color)
    Private Shared ReadOnly Medium As String = ColorTranslator.ToHtml(ReportsLookAndFeel.PaletteEntryMedium.Color)
    Private Shared ReadOnly Low As String = ColorTranslator.ToHtml(ReportsLookAndFeel.PaletteEntryLow.Color)

    ''' <summary>
    ''' Builds a new literal on each call, so each test reads its own copy. Buildings (scenario 1)
    ''' owns deficiency 20, with Detectors (not implemented, BEY1 10) and Drills (implemented, 3).
    ''' Systems (2) owns deficiency 10, with Mirror disks (implemented, -5), which is listed first.
    ''' </summary>
    Private Shared Function APFullMeasures() As XElement
        Return <dsAPFull xmlns="http://tempuri.org/dsAPFull.xsd">
                   <RiskScenarios><RiskScenarioID>1</RiskScenarioID><MergeSourceRiskDesc>Buildings</MergeSourceRiskDesc></RiskScenarios>
                   <RiskScenarios><RiskScenarioID>2</RiskScenarioID><MergeSourceRiskDesc>Systems</MergeSourceRiskDesc></RiskScenarios>
                   <RiskDeficiencies><RiskDeficiencyID>10</RiskDeficiencyID><RiskScenarioID>2</RiskScenarioID></RiskDeficiencies>
                   <RiskDeficiencies><RiskDeficiencyID>20</RiskDeficiencyID><RiskScenarioID>1</RiskScenarioID></RiskDeficiencies>
                   <RiskMeasures><RiskDeficiencyID>10</RiskDeficiencyID><MeasureListID>1</MeasureListID><MeasureDescription>Mirror disks</MeasureDescription><IsImplemented>X</IsImplemented><BEY1>-5</BEY1><ScenarioDescription>Server failure</ScenarioDescription></RiskMeasures>
                   <RiskMeasures><RiskDeficiencyID>20</RiskDeficiencyID><MeasureListID>2</MeasureListID><MeasureDescription>Detectors</MeasureDescription><IsImplemented>-</IsImplemented><BEY1>10</BEY1><ScenarioDescription>Fire</ScenarioDescription></RiskMeasures>
                   <RiskMeasures><RiskDeficiencyID>20</RiskDeficiencyID><MeasureListID>3</MeasureListID><MeasureDescription>Drills</MeasureDescription><IsImplemented>X</IsImplemented><BEY1>3</BEY1><ScenarioDescription>Fire</ScenarioDescription></RiskMeasures>
               </dsAPFull>
    End Function

    <Fact>
    Public Sub APMeasuresPrintsTheMeasuresScenarioByScenarioWithNegativeBenefitsInRed()
        ' Reads the shared measures into the report's DataSet, exports it to HTML and takes the
        ' printed text back.
        Dim html = Export(New APMeasures(), APFullMeasures())

        ' One group label is expected, and it prints Buildings, the MergeSourceRiskDesc of
        ' scenario 1.
        Assert.Equal({"Buildings"}, Texts(html, "XrGroupLabel"))
        ' Scenario 1's two measures print before Mirror disks, although Mirror disks comes first
        ' in the XML.
        Assert.Equal({"Detectors", "Drills", "Mirror disks"}, Texts(html, "XrLabel2"))
        ' The cell prints each measure's own ScenarioDescription column, once per printed row.
        Assert.Equal({"Fire", "Fire", "Server failure"}, Texts(html, "XrTableCell10"))
        ' BEY1 values in print order are 10, 3 and -5, and only the negative one is Red. Every
        ' cell carries an inline colour, since Colours yields an empty string where none is set.
        Assert.Equal({"Black", "Black", "Red"}, Colours(html, "XrTableCellBEY1"))
        ' The caption cell repeats once per measure row.
        Assert.Equal({"Year 1", "Year 1", "Year 1"}, Texts(html, "XrTableCellBEY1T"))
    End Sub

    <Fact>
    Public Sub APMeasuresShowsTheImplementedImageOnlyForImplementedMeasures()
        ' Bands cuts the HTML into one piece per Detail band, so each entry is one measure. The
        ' picture counts as shown only when its src is an inline PNG.
        Dim html = Export(New APMeasures(), APFullMeasures())

        ' Rows print "-", "X", "X": the "-" row comes first, and the later rows still show the image.
        Assert.Equal({False, True, True}, Bands(html, "Detail").Select(Function(band) band.Contains("data-name=""XrPicIsImplemented"" src=""data:image/png")))
    End Sub

    <Fact>
    Public Sub APPriorityCountsTheLinesOfEachPriorityIntoItsCellsAndPie()
        ' Seven lines: High and HIGH, Medium, low, LOW and Low, plus one line with no Priority.
        ' The counts can only be 2, 1 and 3 if matching ignores case and the empty line is left
        ' out.
        Dim html = Export(New APPriority(),
            <dsActionPlanReport xmlns="http://tempuri.org/dsActionPlanReport.xsd">
                <ActionPlanLines><Priority>High</Priority></ActionPlanLines><ActionPlanLines><Priority>low</Priority></ActionPlanLines>
                <ActionPlanLines><Priority>Medium</Priority></ActionPlanLines><ActionPlanLines><Priority>LOW</Priority></ActionPlanLines>
                <ActionPlanLines><Priority>HIGH</Priority></ActionPlanLines><ActionPlanLines><Priority>Low</Priority></ActionPlanLines>
                <ActionPlanLines/>
            </dsActionPlanReport>)

        ' Each count cell must print exactly once, so Single fails if its band repeats.
        Assert.Equal({"2", "1", "3"}, {Texts(html, "XrCellHigh").Single(), Texts(html, "XrCellMedium").Single(), Texts(html, "XrCellLow").Single()})
        ' For each chart point, the argument, value and colour are compared. There is one point
        ' per priority, in High, Medium, Low order, each in its palette colour.
        Assert.Equal({({"High", "2", High}), ({"Medium", "1", Medium}), ({"Low", "3", Low})}, ChartPoints(html).Select(Function(p) {p(1), p(2), p(4)}))
    End Sub

    <Fact>
    Public Sub APRiskCostsPrintsEachScenariosCostsRedWhenNegativeOnly()
        ' Fire has a negative APCost (-5) and a positive damage cost (7), while Flood has the
        ' opposite signs. Each cell's colour must therefore follow its own value, not the row's.
        Dim html = Export(New APRiskCosts(),
            <dsRiskScenarios xmlns="http://tempuri.org/dsRiskScenarios.xsd">
                <RiskScenarios><RiskScenarioID>1</RiskScenarioID><ScenarioDescription>Fire</ScenarioDescription><APCost>-5</APCost><APDamageCost>7</APDamageCost></RiskScenarios>
                <RiskScenarios><RiskScenarioID>2</RiskScenarioID><ScenarioDescription>Flood</ScenarioDescription><APCost>10</APCost><APDamageCost>-3</APDamageCost></RiskScenarios>
            </dsRiskScenarios>)

        Assert.Equal({"Fire", "Flood"}, Texts(html, "XrTableCell4"))
        ' The expected text is formatted with {0:n} in the current culture, as the cell is
        ' expected to print it, so the assert does not depend on which culture runs the test.
        Assert.Equal({String.Format("{0:n}", -5), String.Format("{0:n}", 10)}, Texts(html, "XrTableCellAPCost"))
        ' APCost -5 is Red and 10 is Black.
        Assert.Equal({"Red", "Black"}, Colours(html, "XrTableCellAPCost"))
        ' Damage cost 7 is Black and -3 is Red.
        Assert.Equal({"Black", "Red"}, Colours(html, "XrTableCellAPDamageCost"))
    End Sub

    <Fact>
    Public Sub APTimePlanChartsThePlannedSpansAndTheImplementedOnes()
        ' Detectors has a planned span and an ImplementedDate before its planned end. Drills has
        ' only a planned span.
        Dim html = Export(New APTimePlan(),
            <dsActionPlanReport xmlns="http://tempuri.org/dsActionPlanReport.xsd">
                <ActionPlanLines><MeasureDescription>Detectors</MeasureDescription><EstimatedProjectStart>2026-01-05</EstimatedProjectStart><EstimatedProjectEnd>2026-02-27</EstimatedProjectEnd><ImplementedDate>2026-02-20</ImplementedDate></ActionPlanLines>
                <ActionPlanLines><MeasureDescription>Drills</MeasureDescription><EstimatedProjectStart>2026-03-02</EstimatedProjectStart><EstimatedProjectEnd>2026-03-13</EstimatedProjectEnd></ActionPlanLines>
            </dsActionPlanReport>)

        ' Builds the expected value text of a span point: both ends are converted in the current
        ' culture and joined by "; ", matching the value column that ChartPoints reads.
        Dim span = Function(first As Date, last As Date) Convert.ToString(first) & "; " & Convert.ToString(last)
        ' Planned has a point for each line, in the High colour. Implemented has one only for
        ' Detectors, running from its planned start to its ImplementedDate in the Medium colour.
        ' Drills gets no Implemented point because it has no ImplementedDate.
        Assert.Equal({({"Planned", "Detectors", span(#1/5/2026#, #2/27/2026#), High}),
                      ({"Planned", "Drills", span(#3/2/2026#, #3/13/2026#), High}),
                      ({"Implemented", "Detectors", span(#1/5/2026#, #2/20/2026#), Medium})},
                     ChartPoints(html).Select(Function(p) {p(0), p(1), p(2), p(4)}))
    End Sub

    <Fact>
    Public Sub RAConclusionPrintsEachAssessmentsConclusion()
        ' The &amp; entity makes the stored conclusion hold a plain &, which the exported HTML
        ' encodes again and Texts decodes.
        Dim html = Export(New RAConclusion(),
            <dsMainReport xmlns="http://tempuri.org/dsMainReport.xsd">
                <RiskAssessments><RiskAssessmentID>1</RiskAssessmentID><Conclusion>Install detectors &amp; drill.</Conclusion></RiskAssessments>
                <RiskAssessments><RiskAssessmentID>2</RiskAssessmentID><Conclusion>Nothing to add.</Conclusion></RiskAssessments>
            </dsMainReport>)

        ' Both conclusions print from the same label, in row order.
        Assert.Equal({"Install detectors & drill.", "Nothing to add."}, Texts(html, "XrLabelAnalysisCommentInput"))
    End Sub

    <Fact>
    Public Sub RADefinitionsPrintsItsCaptionsWithoutData()
        ' Without XML, Export skips ReadXml and exports whatever the report shows on its own.
        Dim html = Export(New RADefinitions())

        ' BandNames drops margin bands, so exactly these three bands print, once each.
        Assert.Equal({"ReportHeader", "GroupHeader2", "Detail"}, BandNames(html))
        Assert.Equal({"Definitions"}, Texts(html, "XrLabel1"))
        Assert.Equal({"Risk value ranges"}, Texts(html, "XrLabel34"))
    End Sub

    <Fact>
    Public Sub RARiskMatrixPlacesEachScenarioByProbabilityAndConsequence()
        ' Three scenarios, each with a probability value and a consequence value.
        Dim html = Export(New RARiskMatrix(),
            <dsScenarioList xmlns="http://tempuri.org/dsScenarioList.xsd">
                <RiskScenarios><RiskScenarioID>1</RiskScenarioID><ScenarioLine>S1</ScenarioLine><ProbabilityValue>2</ProbabilityValue><ConsequenceValue>4</ConsequenceValue></RiskScenarios>
                <RiskScenarios><RiskScenarioID>2</RiskScenarioID><ScenarioLine>S2</ScenarioLine><ProbabilityValue>3</ProbabilityValue><ConsequenceValue>3</ConsequenceValue></RiskScenarios>
                <RiskScenarios><RiskScenarioID>3</RiskScenarioID><ScenarioLine>S3</ScenarioLine><ProbabilityValue>5</ProbabilityValue><ConsequenceValue>1</ConsequenceValue></RiskScenarios>
            </dsScenarioList>)

        ' Each point's argument is the probability, its value is the consequence and its label is
        ' the ScenarioLine; for example, S1 sits at 2 and 4.
        Assert.Equal({({"2", "4", "S1"}), ({"3", "3", "S2"}), ({"5", "1", "S3"})}, ChartPoints(html).Select(Function(p) {p(1), p(2), p(3)}))
    End Sub

    <Fact>
    Public Sub RARiskMeasureBenefitNestsDeficienciesAndMeasuresUnderTheirScenarioInOrder()
        ' Fire and Flood share code A and Server has code B. Fire owns deficiency 10 with Install
        ' (0.4) and Train (0.7), and Server owns 20 with Buy disk (no percentage) and 21 with no
        ' measures. Flood has no deficiencies.
        Dim html = Export(New RARiskMeasureBenefit(),
            <dsMeasureList xmlns="http://tempuri.org/dsMeasureList.xsd">
                <RiskScenarios><RiskScenarioID>1</RiskScenarioID><ScenarioDescription>Fire</ScenarioDescription><RiskValue>8</RiskValue><MergeSourceRiskCode>A</MergeSourceRiskCode></RiskScenarios>
                <RiskScenarios><RiskScenarioID>2</RiskScenarioID><ScenarioDescription>Server</ScenarioDescription><RiskValue>20</RiskValue><MergeSourceRiskCode>B</MergeSourceRiskCode></RiskScenarios>
                <RiskScenarios><RiskScenarioID>3</RiskScenarioID><ScenarioDescription>Flood</ScenarioDescription><RiskValue>12</RiskValue><MergeSourceRiskCode>A</MergeSourceRiskCode></RiskScenarios>
                <RiskDeficiencies><RiskDeficiencyID>10</RiskDeficiencyID><RiskScenarioID>1</RiskScenarioID><DeficiencyDescription>No detectors</DeficiencyDescription></RiskDeficiencies>
                <RiskDeficiencies><RiskDeficiencyID>20</RiskDeficiencyID><RiskScenarioID>2</RiskScenarioID><DeficiencyDescription>No spare disk</DeficiencyDescription></RiskDeficiencies>
                <RiskDeficiencies><RiskDeficiencyID>21</RiskDeficiencyID><RiskScenarioID>2</RiskScenarioID><DeficiencyDescription>No backup power</DeficiencyDescription></RiskDeficiencies>
                <RiskMeasures><RiskMeasureID>100</RiskMeasureID><RiskDeficiencyID>10</RiskDeficiencyID><MeasureDescription>Install</MeasureDescription><BenefitPercentValue>0.4</BenefitPercentValue><BenefitValue>40</BenefitValue></RiskMeasures>
                <RiskMeasures><RiskMeasureID>101</RiskMeasureID><RiskDeficiencyID>10</RiskDeficiencyID><MeasureDescription>Train</MeasureDescription><BenefitPercentValue>0.7</BenefitPercentValue><BenefitValue>70</BenefitValue></RiskMeasures>
                <RiskMeasures><RiskMeasureID>200</RiskMeasureID><RiskDeficiencyID>20</RiskDeficiencyID><MeasureDescription>Buy disk</MeasureDescription><BenefitValue>50</BenefitValue></RiskMeasures>
            </dsMeasureList>)

        ' A GroupHeader1 opens each code. Under A, Flood's Detail prints with nothing nested, then
        ' Fire's Detail, its deficiency, a GroupHeader2 and its two measures. Under B, Server's
        ' Detail prints, then both deficiencies, then a GroupHeader2 and the measure of deficiency
        ' 20.
        Assert.Equal({"ReportHeader", "GroupHeader1", "Detail", "Detail", "Detail1", "GroupHeader2", "Detail2", "Detail2",
                      "GroupHeader1", "Detail", "Detail1", "Detail1", "GroupHeader2", "Detail2"}, BandNames(html))
        ' Flood (risk value 12) prints before Fire (8) within code A, and Server follows.
        Assert.Equal({"Flood", "Fire", "Server"}, Texts(html, "XrRHTableCell2"))
        ' No backup power (21) prints before No spare disk (20).
        Assert.Equal({"No detectors", "No backup power", "No spare disk"}, Texts(html, "XrDHTableCell2"))
        ' Train (0.7) prints before Install (0.4), and Buy disk follows.
        Assert.Equal({"Train", "Install", "Buy disk"}, Texts(html, "XrTableCell1"))
        ' 0.7 and 0.4 print through the 0% format in the current culture. Buy disk has no
        ' percentage and prints an empty cell.
        Assert.Equal({String.Format("{0:0%}", 0.7), String.Format("{0:0%}", 0.4), ""}, Texts(html, "XrTableCell2"))
    End Sub

    <Fact>
    Public Sub RAStructureNestsFunctionsCommitmentsAndResourcesInOrder()
        ' Finance has code B, and Town hall and Records have code A. Payments, under Finance, has
        ' commitments Suppliers (20) and Salaries (80), and only Salaries has resources.
        ' Archiving, under Records, has none, and Town hall has no function.
        Dim html = Export(New RAStructure(),
            <dsStructure xmlns="http://tempuri.org/dsStructure.xsd">
                <Administration><AdministrationID>1</AdministrationID><StructureName>Finance</StructureName><MergeSourceRiskCode>B</MergeSourceRiskCode><RiskValue>9</RiskValue></Administration>
                <Administration><AdministrationID>2</AdministrationID><StructureName>Town hall</StructureName><MergeSourceRiskCode>A</MergeSourceRiskCode><RiskValue>3</RiskValue></Administration>
                <Administration><AdministrationID>3</AdministrationID><StructureName>Records</StructureName><MergeSourceRiskCode>A</MergeSourceRiskCode><RiskValue>7</RiskValue></Administration>
                <AdministrationFunction><FunctionID>10</FunctionID><AdministrationID>1</AdministrationID><StructureName>Payments</StructureName></AdministrationFunction>
                <AdministrationFunction><FunctionID>30</FunctionID><AdministrationID>3</AdministrationID><StructureName>Archiving</StructureName></AdministrationFunction>
                <FunctionCommitment><CommitmentID>100</CommitmentID><FunctionID>10</FunctionID><StructureName>Suppliers</StructureName><BenefitValue>20</BenefitValue></FunctionCommitment>
                <FunctionCommitment><CommitmentID>101</CommitmentID><FunctionID>10</FunctionID><StructureName>Salaries</StructureName><BenefitValue>80</BenefitValue></FunctionCommitment>
                <CommitmentResource><ResourceID>1</ResourceID><CommitmentID>101</CommitmentID><ResourceName>Payroll</ResourceName><IntExt>Int</IntExt></CommitmentResource>
                <CommitmentResource><ResourceID>2</ResourceID><CommitmentID>101</CommitmentID><ResourceName>Bank</ResourceName><IntExt>Ext</IntExt></CommitmentResource>
            </dsStructure>)

        ' Under code A, Records prints with its function, then Town hall, which has none. Under B
        ' come Finance and Payments, then Salaries with two resource bands, then Suppliers with
        ' one Detail5 band although it has no resource.
        Assert.Equal({"ReportHeader", "GroupHeader1", "Detail", "Detail1", "Detail",
                      "GroupHeader1", "Detail", "Detail1", "Detail2", "Detail5", "Detail5", "Detail2", "Detail5"}, BandNames(html))
        ' Records (risk value 7) prints before Town hall (3), then Finance under B.
        Assert.Equal({"Records", "Town hall", "Finance"}, Texts(html, "XrTableCell4"))
        Assert.Equal({"Archiving", "Payments"}, Texts(html, "XrRHTableCell2"))
        ' Salaries (benefit 80) prints before Suppliers (20).
        Assert.Equal({"Salaries", "Suppliers"}, Texts(html, "XrDHTableCell2"))
        ' The third text, which is empty, comes from the Detail5 band printed under Suppliers.
        Assert.Equal({"Payroll", "Bank", ""}, Texts(html, "XrTableCell10"))
    End Sub

    <Fact>
    Public Sub AReportOverAnEmptyTablePrintsItsHeadersOnly()
        ' The root element is read with no rows, so every table stays empty.
        Dim html = Export(New APRiskCosts(), <dsRiskScenarios xmlns="http://tempuri.org/dsRiskScenarios.xsd"/>)

        ' Only the report header prints; no group or detail band does.
        Assert.Equal({"ReportHeader"}, BandNames(html))
        ' The header's caption still prints with no data.
        Assert.Equal({"Risk costs"}, Texts(html, "XrLabel3"))
    End Sub
End Class
