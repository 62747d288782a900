Imports LanraNix.TaxSoftware.View

''' <summary>The program's start on its shipped database: first-start path, registration gate, edition.</summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStart_StampsAndUpgradesTheShippedDatabaseThroughTheDbUpdateDialog()
        Using db As New ProgramDatabase(firstStart:=False)
            Dim host As New MdiHostVm()
            Assert.Equal(0, db.Query("SELECT * FROM SoftwareProductKey").Rows.Count)
            Assert.False(host.IsExistedVersion)
            host.CreateTitleVersionInSetting()
            Assert.True(host.IsExistedVersion)
            Assert.True(host.IsDifferentVersion(ProgramDatabase.CurrentVersion))
            Using dialog As New DbUpdate()
                dialog.ShowDialog()
            End Using
            Assert.Equal(38, db.Query("SELECT name FROM sqlite_master WHERE type = 'view'").Rows.Count)
            Assert.Equal("", db.Query("SELECT ProductKey FROM Preparer").Rows.Cast(Of DataRow).Single()(0))
            Assert.Equal("2024 LaserLink Software by LanraNix", host.GetApplicationSettings())
            Assert.Equal(ApplicationPermissionEnum.LaserLink, host.SoftwareVersion)
            Assert.True(New TutorialOnScreenVm().CheckTutorial())
            host.UpdateTitleVersion(ProgramDatabase.CurrentVersion)
            Assert.False(host.IsDifferentVersion(ProgramDatabase.CurrentVersion))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateTask_RunsAgainOnAnUpgradedDatabase_ReportingProgressTo100()
        Using db As New ProgramDatabase()
            Dim update As New DbUpdateVm()
            Dim last = 0
            AddHandler update.ValueChanged, Sub(sender, e) last = e.Value
            Dim message = update.UpdateTask
            Assert.Equal(100, last)
            Assert.Equal(1, db.Query("SELECT Id FROM Preparer").Rows.Count)
            Assert.Equal(34, db.Query("SELECT Id FROM FormAlignment").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CheckRegistration_NoneWithoutDatabase_FalseWithoutKeyEvenWhenRegisteredOnline()
        Using db As New ProgramDatabase()
            Dim host As New MdiHostVm()
            Assert.Equal("False", host.CheckRegistration())
            Call New RegistrationVm().HasRegistered()
            Assert.Equal("False", host.CheckRegistration())
            Base.DataConnString = "data source=" & db.Path & ".missing"
            Assert.Equal("None", host.CheckRegistration())
        End Using
    End Sub

    <Fact>
    Public Sub WrongProductKey_IsRefusedAndNothingIsStored()
        Using db As New ProgramDatabase()
            Dim registration As New RegistrationVm()
            Assert.False(registration.CheckProductKey())
            Assert.False(registration.ValidateProductKey("WRON G000 0KEY", "LSL"))
            Assert.Equal("", New UpgradeVersionVm().ValidateProductKey("WRON G000 0KEY", "LSL"))
            Assert.Equal("", registration.GetPartnerSite("WRON G000 0KEY"))
            Assert.Equal("", db.Query("SELECT ProductKey FROM Preparer").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub EditionFlags_FollowTheEditionInSetting_AndFeaturesNeedAKey()
        Using db As New ProgramDatabase()
            Dim host As New MdiHostVm()
            Assert.True(host.Avail5498 AndAlso host.AvailW2c AndAlso host.Avail9594B AndAlso host.Avail1099Misc)
            db.Execute("UPDATE Setting SET SoftwareId = 2, SoftwareTitle = '2024 TaxRight Software by LanraNix';")
            Assert.Equal(ApplicationPermissionEnum.PR, host.SoftwareVersion)
            Assert.True(host.Avail1099Misc AndAlso host.AvailW2)
            Assert.False(host.Avail5498 OrElse host.AvailW2c OrElse host.Avail9594B OrElse host.Avail1099G)
            db.Execute("UPDATE Setting SET SoftwareId = 3, SoftwareTitle = '2024 ACA Software by LanraNix';")
            Assert.True(host.Avail9594B AndAlso host.Avail9594C)
            Assert.False(host.AvailW2 OrElse host.Avail1099Misc)
            Assert.False(host.IsPrintingAvailable OrElse host.IsImportAvailable OrElse host.IsCalvitroAvailable OrElse host.IsAcaCalvitroAvailable)
        End Using
    End Sub

    <Fact>
    Public Sub Tutorial_StopsShowingWhenTurnedOff()
        Using db As New ProgramDatabase()
            Dim tutorial As New TutorialOnScreenVm()
            tutorial.UpdateDisplayTutorial("0")
            Assert.False(tutorial.CheckTutorial())
            tutorial.UpdateDisplayTutorial("1")
            Assert.True(tutorial.CheckTutorial())
        End Using
    End Sub

End Class
