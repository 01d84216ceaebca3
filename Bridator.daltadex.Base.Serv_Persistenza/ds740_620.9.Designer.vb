Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase



        Public Property C3_ReddEsteri() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.C3_ReddEsteriColumn), dt740_620.C3_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1|2|3|5|6".Contains(value.ToString) Then
                    MyBase.SetField(Me(dt740_620.C3_ReddEsteriColumn), value, dt740_620.C3_ReddEsteriColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C3_ReddEsteri della tabella 740_620", value.ToString))
                End If
            End Set
        End Property

        Public Property C3_Riten() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_RitenColumn), dt740_620.C3_RitenColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_RitenColumn), value, dt740_620.C3_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_RitenColumn), dt740_620.C3_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [C3_RITA]() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_RITAColumn), dt740_620.C3_RITAColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_RITAColumn), value, dt740_620.C3_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [C3_RITA](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_RITAColumn), dt740_620.C3_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_AddReg() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_AddRegColumn), dt740_620.C3_AddRegColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_AddRegColumn), value, dt740_620.C3_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_AddRegColumn), dt740_620.C3_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_AccColumn), dt740_620.C3_AccColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_AccColumn), value, dt740_620.C3_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_AccColumn), dt740_620.C3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_SaldoAddCom() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_SaldoAddComColumn), dt740_620.C3_SaldoAddComColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_SaldoAddComColumn), value, dt740_620.C3_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_SaldoAddComColumn), dt740_620.C3_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_AccCor() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_AccCorColumn), dt740_620.C3_AccCorColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_AccCorColumn), value, dt740_620.C3_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_AccCorColumn), dt740_620.C3_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_CodTra390() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.C3_CodTra390Column), dt740_620.C3_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_620.C3_CodTra390Column), value, dt740_620.C3_CodTra390Column.ColumnName)
            End Set
        End Property

        Public Property C3_Tra391() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_Tra391Column), dt740_620.C3_Tra391Column.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_Tra391Column), value, dt740_620.C3_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_Tra391Column), dt740_620.C3_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_QuoReddEse() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_QuoReddEseColumn), dt740_620.C3_QuoReddEseColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_QuoReddEseColumn), value, dt740_620.C3_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_QuoReddEseColumn), dt740_620.C3_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_Ese463() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_Ese463Column), dt740_620.C3_Ese463Column.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_Ese463Column), value, dt740_620.C3_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_Ese463Column), dt740_620.C3_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_RedLav721() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_RedLav721Column), dt740_620.C3_RedLav721Column.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_RedLav721Column), value, dt740_620.C3_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_RedLav721Column), dt740_620.C3_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_Bonus723() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_Bonus723Column), dt740_620.C3_Bonus723Column.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C3_Bonus723Column), value, dt740_620.C3_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C3_Bonus723Column), dt740_620.C3_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3_GGBonus726() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.C3_GGBonus726Column), dt740_620.C3_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_620.C3_GGBonus726Column), value, dt740_620.C3_GGBonus726Column.ColumnName)
            End Set
        End Property

        Public Property [C3_DaCU]() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_620.C3_DaCUColumn), dt740_620.C3_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_620.C3_DaCUColumn), value, dt740_620.C3_DaCUColumn.ColumnName)
            End Set
        End Property

        Public Property NumInsUltRighiSezI() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.NumInsUltRighiSezIColumn), dt740_620.NumInsUltRighiSezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_620.NumInsUltRighiSezIColumn), value, dt740_620.NumInsUltRighiSezIColumn.ColumnName)
            End Set
        End Property

        Public Property [C4_CodPremio]() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.C4_CodPremioColumn), dt740_620.C4_CodPremioColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1|2".Contains(value.ToString) Then
                    MyBase.SetField(Me(dt740_620.C4_CodPremioColumn), value, dt740_620.C4_CodPremioColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C4_CodPremio della tabella 740_620", value.ToString))
                End If
            End Set
        End Property

        Public Property [C4_TassazOrd]() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_TassazOrdColumn), dt740_620.C4_TassazOrdColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C4_TassazOrdColumn), value, dt740_620.C4_TassazOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [C4_TassazOrd](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_TassazOrdColumn), dt740_620.C4_TassazOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [C4_ImpostaSost]() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_ImpostaSostColumn), dt740_620.C4_ImpostaSostColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C4_ImpostaSostColumn), value, dt740_620.C4_ImpostaSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [C4_ImpostaSost](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_ImpostaSostColumn), dt740_620.C4_ImpostaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [C4_Ritenute]() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_RitenuteColumn), dt740_620.C4_RitenuteColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C4_RitenuteColumn), value, dt740_620.C4_RitenuteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [C4_Ritenute](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_RitenuteColumn), dt740_620.C4_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [C4_Benefit]() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_BenefitColumn), dt740_620.C4_BenefitColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C4_BenefitColumn), value, dt740_620.C4_BenefitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [C4_Benefit](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_BenefitColumn), dt740_620.C4_BenefitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [C4_BenefitTassOrd]() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_BenefitTassOrdColumn), dt740_620.C4_BenefitTassOrdColumn.ColumnName,)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_620.C4_BenefitTassOrdColumn), value, dt740_620.C4_BenefitTassOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [C4_BenefitTassOrd](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.C4_BenefitTassOrdColumn), dt740_620.C4_BenefitTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [C4_BarTassord]() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_620.C4_BarTassordColumn), dt740_620.C4_BarTassordColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_620.C4_BarTassordColumn), value, dt740_620.C4_BarTassordColumn.ColumnName)
            End Set
        End Property

        Public Property [C4_BarImpostaSost]() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_620.C4_BarImpostaSostColumn), dt740_620.C4_BarImpostaSostColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_620.C4_BarImpostaSostColumn), value, dt740_620.C4_BarImpostaSostColumn.ColumnName)
            End Set
        End Property

        Public Property C4_BarAssRequisiti() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_620.C4_BarAssRequisitiColumn), dt740_620.C4_BarAssRequisitiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_620.C4_BarAssRequisitiColumn), value, dt740_620.C4_BarAssRequisitiColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
