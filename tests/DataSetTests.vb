''' <summary>The typed DataSets read a host's XML into rows whose accessors follow their relations.</summary>
Public Class DataSetTests

    ''' <summary>
    ''' Creates a fresh typed DataSet on each call, so no rows carry over between tests. It loads
    ''' the DataSet by writing the literal out as text and reading it back through ReadXml. Each
    ''' literal's root declares the namespace of its DataSet so that the elements land in its
    ''' tables.
    ''' </summary>
    Private Shared Function Read(Of T As {DataSet, New})(xml As XElement) As T
        Dim data As New T()
        data.ReadXml(New StringReader(xml.ToString()))
        Return data
    End Function

    <Fact>
    Public Sub UserListGivesAUsersGroupsDepartmentAndRoleAndAGroupsParent()
        ' Staff (10) is the parent group of Accounting (11) and Audit (12). anna (100) has a
        ' department, a role and two group mappings. bo (101) has neither DepartmentID nor RoleID
        ' and maps only to Staff.
        Dim data = Read(Of dsUserList)(
            <dsUserList xmlns="http://tempuri.org/dsUserList.xsd">
                <Departments><DepartmentID>1</DepartmentID><DepartmentName>Finance</DepartmentName></Departments>
                <Roles><RoleID>7</RoleID></Roles>
                <UserGroups><UserGroupID>10</UserGroupID><UserGroupName>Staff</UserGroupName></UserGroups>
                <UserGroups><UserGroupID>11</UserGroupID><UserGroupName>Accounting</UserGroupName><ParentID>10</ParentID></UserGroups>
                <UserGroups><UserGroupID>12</UserGroupID><UserGroupName>Audit</UserGroupName><ParentID>10</ParentID></UserGroups>
                <Users><UserID>100</UserID><UserName>anna</UserName><DepartmentID>1</DepartmentID><RoleID>7</RoleID></Users>
                <Users><UserID>101</UserID><UserName>bo</UserName></Users>
                <UserGroupMap><UserID>100</UserID><UserGroupID>11</UserGroupID></UserGroupMap>
                <UserGroupMap><UserID>100</UserID><UserGroupID>12</UserGroupID></UserGroupMap>
                <UserGroupMap><UserID>101</UserID><UserGroupID>10</UserGroupID></UserGroupMap>
            </dsUserList>)

        Dim anna = data.Users.FindByUserID(100)
        ' Child rows come back in the order they were read, so anna's map rows for 11 and 12 give
        ' Accounting then Audit. Assert.Equal compares the sequences item by item, so order
        ' matters here.
        Assert.Equal({"Accounting", "Audit"}, anna.GetUserGroupMapRows().Select(Function(map) map.UserGroupsRow.UserGroupName))
        ' Follows a self-relation: from the map row to group 11, then through ParentID 10 back
        ' into the same UserGroups table, reaching Staff.
        Assert.Equal("Staff", anna.GetUserGroupMapRows()(0).UserGroupsRow.UserGroupsRowParent.UserGroupName)
        Assert.Equal("Finance", anna.DepartmentsRow.DepartmentName)
        ' RoleID is read from the Roles row, so this checks that the relation found row 7, not
        ' just the user's own column.
        Assert.Equal(7, anna.RolesRow.RoleID)
        ' bo has no DepartmentID, so the parent accessor is expected to yield Nothing instead of
        ' throwing.
        Assert.Null(data.Users.FindByUserID(101).DepartmentsRow)
    End Sub

    <Fact>
    Public Sub APFullGivesEachDeficiencyItsOwnMeasuresAndEachMeasureItsScenario()
        ' Two scenarios, three deficiencies (10 and 11 under Fire, 20 under Flood) and four
        ' measures, two of which belong to deficiency 10.
        Dim data = Read(Of dsAPFull)(
            <dsAPFull xmlns="http://tempuri.org/dsAPFull.xsd">
                <RiskScenarios><RiskScenarioID>1</RiskScenarioID><ScenarioDescription>Fire</ScenarioDescription></RiskScenarios>
                <RiskScenarios><RiskScenarioID>2</RiskScenarioID><ScenarioDescription>Flood</ScenarioDescription></RiskScenarios>
                <RiskDeficiencies><RiskDeficiencyID>10</RiskDeficiencyID><RiskScenarioID>1</RiskScenarioID></RiskDeficiencies>
                <RiskDeficiencies><RiskDeficiencyID>11</RiskDeficiencyID><RiskScenarioID>1</RiskScenarioID></RiskDeficiencies>
                <RiskDeficiencies><RiskDeficiencyID>20</RiskDeficiencyID><RiskScenarioID>2</RiskScenarioID></RiskDeficiencies>
                <RiskMeasures><RiskDeficiencyID>10</RiskDeficiencyID><MeasureListID>1</MeasureListID><MeasureDescription>Detectors</MeasureDescription></RiskMeasures>
                <RiskMeasures><RiskDeficiencyID>10</RiskDeficiencyID><MeasureListID>2</MeasureListID><MeasureDescription>Drills</MeasureDescription></RiskMeasures>
                <RiskMeasures><RiskDeficiencyID>11</RiskDeficiencyID><MeasureListID>3</MeasureListID><MeasureDescription>Extinguishers</MeasureDescription></RiskMeasures>
                <RiskMeasures><RiskDeficiencyID>20</RiskDeficiencyID><MeasureListID>4</MeasureListID><MeasureDescription>Pumps</MeasureDescription></RiskMeasures>
            </dsAPFull>)

        ' Each tuple pairs the expected measure descriptions, in read order, with the deficiency
        ' ID whose children should produce them.
        For Each expected In {({"Detectors", "Drills"}, 10), ({"Extinguishers"}, 11), ({"Pumps"}, 20)}
            Assert.Equal(expected.Item1, data.RiskDeficiencies.FindByRiskDeficiencyID(expected.Item2).GetRiskMeasuresRows().Select(Function(m) m.MeasureDescription))
        Next
        ' Walks two relations up from every measure in table order. Measures 1 and 2 reach
        ' deficiency 10 and measure 3 reaches 11, all under Fire, while measure 4 reaches 20 under
        ' Flood. Cast gives typed rows for the LINQ projection.
        Assert.Equal({"Fire", "Fire", "Fire", "Flood"}, data.RiskMeasures.Cast(Of dsAPFull.RiskMeasuresRow)().Select(Function(m) m.RiskDeficienciesRow.RiskScenariosRow.ScenarioDescription))
        ' Scenario 1 owns deficiencies 10 and 11. Deficiency 20 belongs to scenario 2 and must not
        ' be counted.
        Assert.Equal(2, data.RiskScenarios.FindByRiskScenarioID(1).GetRiskDeficienciesRows().Length)
    End Sub

    <Fact>
    Public Sub ScenarioListFollowsSourcesConsequencesAndStructureItems()
        ' Scenario 1 points at assessment source (5, 1) and scenario 2 at none. Consequences
        ' attach through ParentID and SSTR items through RiskScenarioID. Both SRES items hang from
        ' SSTR item 30 through MapStructureID.
        Dim data = Read(Of dsScenarioList)(
            <dsScenarioList xmlns="http://tempuri.org/dsScenarioList.xsd">
                <RiskScenarios><RiskScenarioID>1</RiskScenarioID><RiskAssessmentID>5</RiskAssessmentID><SourceLineID>1</SourceLineID><ScenarioLine>S1</ScenarioLine></RiskScenarios>
                <RiskScenarios><RiskScenarioID>2</RiskScenarioID><ScenarioLine>S2</ScenarioLine></RiskScenarios>
                <RiskAssessmentSources><RiskAssessmentID>5</RiskAssessmentID><SourceLineID>1</SourceLineID></RiskAssessmentSources>
                <Consequences><ParentID>1</ParentID><ConsequenceMain>People</ConsequenceMain></Consequences>
                <Consequences><ParentID>1</ParentID><ConsequenceMain>Money</ConsequenceMain></Consequences>
                <Consequences><ParentID>2</ParentID><ConsequenceMain>Data</ConsequenceMain></Consequences>
                <SSTR><ItemID>30</ItemID><ItemName>Archive</ItemName><RiskScenarioID>1</RiskScenarioID></SSTR>
                <SSTR><ItemID>31</ItemID><ItemName>Server</ItemName><RiskScenarioID>2</RiskScenarioID></SSTR>
                <SRES><ItemID>1</ItemID><ItemName>Shelves</ItemName><MapStructureID>30</MapStructureID><RiskScenarioID>1</RiskScenarioID></SRES>
                <SRES><ItemID>2</ItemID><ItemName>Boxes</ItemName><MapStructureID>30</MapStructureID><RiskScenarioID>1</RiskScenarioID></SRES>
            </dsScenarioList>)

        Dim first = data.RiskScenarios.FindByRiskScenarioID(1)
        ' The source row is reached through the scenario's RiskAssessmentID and SourceLineID
        ' values. Reading SourceLineID from that row checks that it was found.
        Assert.Equal(1, first.RiskAssessmentSourcesRow.SourceLineID)
        ' Only the two consequences with ParentID 1 belong here; Data has ParentID 2.
        Assert.Equal({"People", "Money"}, first.GetConsequencesRows().Select(Function(c) c.ConsequenceMain))
        ' Single requires scenario 1 to have exactly one SSTR row (item 30). Its SRES children
        ' follow MapStructureID 30 and come back in read order.
        Assert.Equal({"Shelves", "Boxes"}, first.GetSSTRRows().Single().GetSRESRows().Select(Function(r) r.ItemName))
        ' Each SRES row climbs to SSTR 30 and then to scenario 1, so both give S1.
        Assert.Equal({"S1", "S1"}, data.SRES.Cast(Of dsScenarioList.SRESRow)().Select(Function(r) r.SSTRRow.RiskScenariosRow.ScenarioLine))
        ' Scenario 2's only SSTR row is item 31, and no SRES row maps to 31, so its child array is
        ' empty rather than missing.
        Assert.Empty(data.RiskScenarios.FindByRiskScenarioID(2).GetSSTRRows().Single().GetSRESRows())
    End Sub

    <Fact>
    Public Sub StructureNestsFunctionsCommitmentsAndResources()
        ' Four levels: administration, function, commitment and resource, each with its own
        ' StructureName or ResourceName. Records is the name of both administration 2 and
        ' commitment 200, so each assert must read the right level.
        Dim data = Read(Of dsStructure)(
            <dsStructure xmlns="http://tempuri.org/dsStructure.xsd">
                <Administration><AdministrationID>1</AdministrationID><StructureName>Finance</StructureName></Administration>
                <Administration><AdministrationID>2</AdministrationID><StructureName>Records</StructureName></Administration>
                <AdministrationFunction><FunctionID>10</FunctionID><AdministrationID>1</AdministrationID><StructureName>Payments</StructureName></AdministrationFunction>
                <AdministrationFunction><FunctionID>20</FunctionID><AdministrationID>2</AdministrationID><StructureName>Archiving</StructureName></AdministrationFunction>
                <FunctionCommitment><CommitmentID>100</CommitmentID><FunctionID>10</FunctionID><StructureName>Salaries</StructureName></FunctionCommitment>
                <FunctionCommitment><CommitmentID>200</CommitmentID><FunctionID>20</FunctionID><StructureName>Records</StructureName></FunctionCommitment>
                <CommitmentResource><ResourceID>1</ResourceID><CommitmentID>100</CommitmentID><ResourceName>Payroll</ResourceName></CommitmentResource>
                <CommitmentResource><ResourceID>2</ResourceID><CommitmentID>100</CommitmentID><ResourceName>Bank</ResourceName></CommitmentResource>
            </dsStructure>)

        ' Administration 1 has a single function, 10, so Single succeeds and yields Payments.
        Dim payments = data.Administration.FindByAdministrationID(1).GetAdministrationFunctionRows().Single()
        Assert.Equal("Payments", payments.StructureName)
        ' Function 10 has only commitment 100, whose two resources come back in read order.
        Assert.Equal({"Payroll", "Bank"}, payments.GetFunctionCommitmentRows().Single().GetCommitmentResourceRows().Select(Function(r) r.ResourceName))
        ' Commitment 200 exists, but no resource carries CommitmentID 200.
        Assert.Empty(data.FunctionCommitment.FindByCommitmentID(200).GetCommitmentResourceRows())
        ' Resource 1 climbs through commitment 100, function 10 and administration 1, reaching
        ' Finance three relations up.
        Assert.Equal("Finance", data.CommitmentResource(0).FunctionCommitmentRow.AdministrationFunctionRow.AdministrationRow.StructureName)
    End Sub
End Class
