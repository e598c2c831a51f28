' Builds, in the module's constructor on first use, the list of schema versions and the SQL for
' reading and writing the stored database version. Both are handed to a new UpgradeDatabase kept
' in g_udUpgrades. The version lives as the row of tbDBVersion whose Property is
' 'DatabaseVersion'.
Imports System.Data

Module modDbUpgrade
    Public g_udUpgrades As UpgradeDatabase
    Sub New()

        Dim strGetDatabaseVersionSQL As String = "SELECT [Value] FROM [tbDBVersion] WHERE [Property] = 'DatabaseVersion'"
        Dim strSetDatabaseVersionSQL As String = "UPDATE [tbDBVersion] SET [Value] = @Value WHERE [Property] = 'DatabaseVersion'"
        ' Insert form for a database whose tbDBVersion has no 'DatabaseVersion' row yet, since the
        ' update above would change nothing there.
        Dim strInsertDatabaseVersionSQL As String = "INSERT INTO [tbDBVersion] ([Property], [Value]) VALUES ('DatabaseVersion', @Value)"

        Const UCT_TEXT As SqlDbType = SqlDbType.NVarChar
        ' Bound 2 gives three slots, 0 to 2, so adding a version means raising this bound.
        Dim VersionTable(2) As UpgradeVersion

        Const NO_MAX_LEN As Integer = -1


        ' The first version defines tbDBVersion itself, the table that the three SQL strings above
        ' depend on.
        VersionTable(0) = New UpgradeVersion( _
                        "1.0.0.0", _
                        New UpgradeEntryVersion() { _
                            New UpgradeTable( _
                                "tbDBVersion", _
                                New UpgradeEntryTable() { _
                                    New UpgradeField("Property", UCT_TEXT, 50, NO_MAX_LEN, True, False, Nothing, False), _
                                    New UpgradeField("Value", UCT_TEXT, 200, NO_MAX_LEN, False, False, Nothing, False) _
                                } _
                            ) _
                        } _
                    )

        ' Later versions only add fields to tbStocktake.
        VersionTable(1) = New UpgradeVersion( _
                        "1.0.4.0", _
                        New UpgradeEntryVersion() { _
                            New UpgradeTable( _
                                "tbStocktake", _
                                New UpgradeEntryTable() { _
                                    New UpgradeField("LocationName", UCT_TEXT, 50, NO_MAX_LEN, False, False, Nothing, False), _
                                    New UpgradeField("DepartmentName", UCT_TEXT, 50, NO_MAX_LEN, False, False, Nothing, False) _
                                } _
                            ) _
                        } _
                    )
        ' Price is declared as NVarChar text like the other fields, not as a numeric type.
        VersionTable(2) = New UpgradeVersion( _
                      "1.0.19.0", _
                      New UpgradeEntryVersion() { _
                          New UpgradeTable( _
                              "tbStocktake", _
                              New UpgradeEntryTable() { _
                                  New UpgradeField("Price", UCT_TEXT, 10, NO_MAX_LEN, False, False, Nothing, False) _
                              } _
                          ) _
                      } _
                  )

        g_udUpgrades = New UpgradeDatabase(strGetDatabaseVersionSQL, strSetDatabaseVersionSQL, strInsertDatabaseVersionSQL, VersionTable)
    End Sub
End Module
