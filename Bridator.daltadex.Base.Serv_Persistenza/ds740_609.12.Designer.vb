Partial Public Class ds740_609
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_609Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property P14TotCanoneSup35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14TotCanoneSup35Column), dt740_609.P14TotCanoneSup35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P14CapCanone As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14CapCanoneColumn), dt740_609.P14CapCanoneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P14CapCanoneColumn), Value, dt740_609.P14CapCanoneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P14CapCanone(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14CapCanoneColumn), dt740_609.P14CapCanoneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P14TotRiscatMin35 As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14TotRiscatMin35Column), dt740_609.P14TotRiscatMin35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P14TotRiscatMin35Column), Value, dt740_609.P14TotRiscatMin35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P14TotRiscatMin35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14TotRiscatMin35Column), dt740_609.P14TotRiscatMin35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P14TotRiscatSup35 As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14TotRiscatSup35Column), dt740_609.P14TotRiscatSup35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P14TotRiscatSup35Column), Value, dt740_609.P14TotRiscatSup35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P14TotRiscatSup35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14TotRiscatSup35Column), dt740_609.P14TotRiscatSup35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P14CapRiscat As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14CapRiscatColumn), dt740_609.P14CapRiscatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P14CapRiscatColumn), Value, dt740_609.P14CapRiscatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P14CapRiscat(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P14CapRiscatColumn), dt740_609.P14CapRiscatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26ErogTrust_Irpef As Long
            Get
                Return GetFieldlong(Me(dt740_609.P26ErogTrust_IrpefColumn), dt740_609.P26ErogTrust_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P26ErogTrust_IrpefColumn), Value, dt740_609.P26ErogTrust_IrpefColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26ErogTrust_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P26ErogTrust_IrpefColumn), dt740_609.P26ErogTrust_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P57Provenienza As Short
            Get
                Return GetFieldShort(Me(dt740_609.P57ProvenienzaColumn), dt740_609.P57ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.P57ProvenienzaColumn), Value, dt740_609.P57ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property P57ProCodFis As String
            Get
                Return GetFieldString(Me(dt740_609.P57ProCodFisColumn), dt740_609.P57ProCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_609.P57ProCodFisColumn), Value, dt740_609.P57ProCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property P57ProStato As Short
            Get
                Return GetFieldShort(Me(dt740_609.P57ProStatoColumn), dt740_609.P57ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.P57ProStatoColumn), Value, dt740_609.P57ProStatoColumn.ColumnName)
            End Set
        End Property

        Public Property P57Provenienza_2 As Short
            Get
                Return GetFieldShort(Me(dt740_609.P57Provenienza_2Column), dt740_609.P57Provenienza_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.P57Provenienza_2Column), Value, dt740_609.P57Provenienza_2Column.ColumnName)
            End Set
        End Property

        Public Property P57ProCodFis_2 As String
            Get
                Return GetFieldString(Me(dt740_609.P57ProCodFis_2Column), dt740_609.P57ProCodFis_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_609.P57ProCodFis_2Column), Value, dt740_609.P57ProCodFis_2Column.ColumnName)
            End Set
        End Property

        Public Property P57ProStato_2 As Short
            Get
                Return GetFieldShort(Me(dt740_609.P57ProStato_2Column), dt740_609.P57ProStato_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.P57ProStato_2Column), Value, dt740_609.P57ProStato_2Column.ColumnName)
            End Set
        End Property

        Public Property P57_IdImmobile As Long
            Get
                Return GetFieldlong(Me(dt740_609.P57_IdImmobileColumn), dt740_609.P57_IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P57_IdImmobileColumn), Value, dt740_609.P57_IdImmobileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P57_IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P57_IdImmobileColumn), dt740_609.P57_IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P57_IdFab As String
            Get
                Return GetFieldString(Me(dt740_609.P57_IdFabColumn), dt740_609.P57_IdFabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_609.P57_IdFabColumn), Value, dt740_609.P57_IdFabColumn.ColumnName)
            End Set
        End Property

        Public Property P57_IdImmobile_2 As Long
            Get
                Return GetFieldlong(Me(dt740_609.P57_IdImmobile_2Column), dt740_609.P57_IdImmobile_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P57_IdImmobile_2Column), Value, dt740_609.P57_IdImmobile_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P57_IdImmobile_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P57_IdImmobile_2Column), dt740_609.P57_IdImmobile_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P57_IdFab_2 As String
            Get
                Return GetFieldString(Me(dt740_609.P57_IdFab_2Column), dt740_609.P57_IdFab_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_609.P57_IdFab_2Column), Value, dt740_609.P57_IdFab_2Column.ColumnName)
            End Set
        End Property

        Public Property NumIns_P59 As Short
            Get
                Return GetFieldShort(Me(dt740_609.NumIns_P59Column), dt740_609.NumIns_P59Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.NumIns_P59Column), Value, dt740_609.NumIns_P59Column.ColumnName)
            End Set
        End Property

        Public Property P59_TotRateMod As Long
            Get
                Return GetFieldlong(Me(dt740_609.P59_TotRateModColumn), dt740_609.P59_TotRateModColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P59_TotRateModColumn), Value, dt740_609.P59_TotRateModColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P59_TotRateMod(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P59_TotRateModColumn), dt740_609.P59_TotRateModColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56Provenienza As Short
            Get
                Return GetFieldShort(Me(dt740_609.P56ProvenienzaColumn), dt740_609.P56ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.P56ProvenienzaColumn), Value, dt740_609.P56ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property P56ProStato As Short
            Get
                Return GetFieldShort(Me(dt740_609.P56ProStatoColumn), dt740_609.P56ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_609.P56ProStatoColumn), Value, dt740_609.P56ProStatoColumn.ColumnName)
            End Set
        End Property

        Public Property P8Tot_Irpef_Rip As Long
            Get
                Return GetFieldlong(Me(dt740_609.P8Tot_Irpef_RipColumn), dt740_609.P8Tot_Irpef_RipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P8Tot_Irpef_RipColumn), Value, dt740_609.P8Tot_Irpef_RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P8Tot_Irpef_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P8Tot_Irpef_RipColumn), dt740_609.P8Tot_Irpef_RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P15Altro_Irpef_Rip As Long
            Get
                Return GetFieldlong(Me(dt740_609.P15Altro_Irpef_RipColumn), dt740_609.P15Altro_Irpef_RipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P15Altro_Irpef_RipColumn), Value, dt740_609.P15Altro_Irpef_RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P15Altro_Irpef_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P15Altro_Irpef_RipColumn), dt740_609.P15Altro_Irpef_RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P15Spese_RP1_RP3 As Long
            Get
                Return GetFieldlong(Me(dt740_609.P15Spese_RP1_RP3Column), dt740_609.P15Spese_RP1_RP3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P15Spese_RP1_RP3Column), Value, dt740_609.P15Spese_RP1_RP3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P15Spese_RP1_RP3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P15Spese_RP1_RP3Column), dt740_609.P15Spese_RP1_RP3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80AmmDetrCod3 As Long
            Get
                Return GetFieldlong(Me(dt740_609.P80AmmDetrCod3Column), dt740_609.P80AmmDetrCod3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P80AmmDetrCod3Column), Value, dt740_609.P80AmmDetrCod3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmDetrCod3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P80AmmDetrCod3Column), dt740_609.P80AmmDetrCod3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80AmmDetrCod4 As Long
            Get
                Return GetFieldlong(Me(dt740_609.P80AmmDetrCod4Column), dt740_609.P80AmmDetrCod4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P80AmmDetrCod4Column), Value, dt740_609.P80AmmDetrCod4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmDetrCod4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P80AmmDetrCod4Column), dt740_609.P80AmmDetrCod4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80AmmDetrTOT As Long
            Get
                Return GetFieldlong(Me(dt740_609.P80AmmDetrTOTColumn), dt740_609.P80AmmDetrTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P80AmmDetrTOTColumn), Value, dt740_609.P80AmmDetrTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmDetrTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_609.P80AmmDetrTOTColumn), dt740_609.P80AmmDetrTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property P80TotAmmInv_Ult As Long
            Get
                Return GetFieldlong(Me(dt740_609.P80TotAmmInv_UltColumn), dt740_609.P80TotAmmInv_UltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_609.P80TotAmmInv_UltColumn), Value, dt740_609.P80TotAmmInv_UltColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
