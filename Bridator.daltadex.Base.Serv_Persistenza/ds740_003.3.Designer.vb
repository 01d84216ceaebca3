Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_003
    Inherits DataSetBase

    Partial Public Class _740_003DataTable
        Inherits DataTableBase

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_003Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_003Row)
        End Function

    End Class

    <DebuggerStepThrough()>
    Partial Public Class _740_003Row
        Inherits DataRowBase

        Private dt740_003 As _740_003DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_003 = CType(Me.Table, _740_003DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_003.FLAGColumn), dt740_003.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.FLAGColumn), Value, dt740_003.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_003.DatVarColumn), dt740_003.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.DatVarColumn), Value, dt740_003.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_003.OraVarColumn), dt740_003.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.OraVarColumn), Value, dt740_003.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_003.FlagEditColumn), dt740_003.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.FlagEditColumn), Value, dt740_003.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt740_003.ChiavePadreColumn), dt740_003.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.ChiavePadreColumn), Value, dt740_003.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_003.ChiaveCustomColumn), dt740_003.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.ChiaveCustomColumn), Value, dt740_003.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ParentC() As String
            Get
                Return GetFieldString(Me(dt740_003.ParentCColumn), dt740_003.ParentCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.ParentCColumn), Value, dt740_003.ParentCColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeC() As String
            Get
                Return GetFieldString(Me(dt740_003.CognomeCColumn), dt740_003.CognomeCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CognomeCColumn), Value, dt740_003.CognomeCColumn.ColumnName)
            End Set
        End Property

        Public Property NomeC() As String
            Get
                Return GetFieldString(Me(dt740_003.NomeCColumn), dt740_003.NomeCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.NomeCColumn), Value, dt740_003.NomeCColumn.ColumnName)
            End Set
        End Property

        Public Property DetrazC() As Short
            Get
                Return GetFieldShort(Me(dt740_003.DetrazCColumn), dt740_003.DetrazCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.DetrazCColumn), Value, dt740_003.DetrazCColumn.ColumnName)
            End Set
        End Property

        Public Property DatNasC() As String
            Get
                Return GetFieldString(Me(dt740_003.DatNasCColumn), dt740_003.DatNasCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.DatNasCColumn), Value, dt740_003.DatNasCColumn.ColumnName)
            End Set
        End Property

        Public Property NumMesMan() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMesManColumn), dt740_003.NumMesManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMesManColumn), Value, dt740_003.NumMesManColumn.ColumnName)
            End Set
        End Property

        Public Property NumMesC() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMesCColumn), dt740_003.NumMesCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMesCColumn), Value, dt740_003.NumMesCColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisC() As String
            Get
                Return GetFieldString(Me(dt740_003.CodFisCColumn), dt740_003.CodFisCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CodFisCColumn), Value, dt740_003.CodFisCColumn.ColumnName)
            End Set
        End Property

        Public Property CodComC() As String
            Get
                Return GetFieldString(Me(dt740_003.CodComCColumn), dt740_003.CodComCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CodComCColumn), Value, dt740_003.CodComCColumn.ColumnName)
            End Set
        End Property

        Public Property SessoC() As String
            Get
                Return GetFieldString(Me(dt740_003.SessoCColumn), dt740_003.SessoCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoC della tabella 740_003", Value.ToString))
                Else
                    SetField(Me(dt740_003.SessoCColumn), Value, dt740_003.SessoCColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property AffidoPreC() As String
            Get
                Return GetFieldString(Me(dt740_003.AffidoPreCColumn), dt740_003.AffidoPreCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.AffidoPreCColumn), Value, dt740_003.AffidoPreCColumn.ColumnName)
            End Set
        End Property

        Public Property Parent1() As String
            Get
                Return GetFieldString(Me(dt740_003.Parent1Column), dt740_003.Parent1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                If Value <> "" AndAlso Array.IndexOf("  |F1|1D".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent1 della tabella 740_003", Value.ToString))
                Else
                    SetField(Me(dt740_003.Parent1Column), Value, dt740_003.Parent1Column.ColumnName)
                End If
            End Set
        End Property

        Public Property Cognome1() As String
            Get
                Return GetFieldString(Me(dt740_003.Cognome1Column), dt740_003.Cognome1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Cognome1Column), Value, dt740_003.Cognome1Column.ColumnName)
            End Set
        End Property

        Public Property Nome1() As String
            Get
                Return GetFieldString(Me(dt740_003.Nome1Column), dt740_003.Nome1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Nome1Column), Value, dt740_003.Nome1Column.ColumnName)
            End Set
        End Property

        Public Property Stampa1() As String
            Get
                Return GetFieldString(Me(dt740_003.Stampa1Column), dt740_003.Stampa1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Stampa1Column), Value, dt740_003.Stampa1Column.ColumnName)
            End Set
        End Property

        Public Property DetrazD1() As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazD1Column), dt740_003.DetrazD1Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_003.DetrazD1Column), Value, dt740_003.DetrazD1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazD1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazD1Column), dt740_003.DetrazD1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FlagDetr1() As String
            Get
                Return GetFieldString(Me(dt740_003.FlagDetr1Column), dt740_003.FlagDetr1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.FlagDetr1Column), Value, dt740_003.FlagDetr1Column.ColumnName)
            End Set
        End Property

        Public Property DetrazC1() As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazC1Column), dt740_003.DetrazC1Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_003.DetrazC1Column), Value, dt740_003.DetrazC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazC1Column), dt740_003.DetrazC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DatNas1() As String
            Get
                Return GetFieldString(Me(dt740_003.DatNas1Column), dt740_003.DatNas1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.DatNas1Column), Value, dt740_003.DatNas1Column.ColumnName)
            End Set
        End Property

        Public Property NumMes1Man() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMes1ManColumn), dt740_003.NumMes1ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMes1ManColumn), Value, dt740_003.NumMes1ManColumn.ColumnName)
            End Set
        End Property

        Public Property NumMes1() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMes1Column), dt740_003.NumMes1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMes1Column), Value, dt740_003.NumMes1Column.ColumnName)
            End Set
        End Property

        Public Property CodFis1() As String
            Get
                Return GetFieldString(Me(dt740_003.CodFis1Column), dt740_003.CodFis1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CodFis1Column), Value, dt740_003.CodFis1Column.ColumnName)
            End Set
        End Property

        Public Property CodCom1() As String
            Get
                Return GetFieldString(Me(dt740_003.CodCom1Column), dt740_003.CodCom1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CodCom1Column), Value, dt740_003.CodCom1Column.ColumnName)
            End Set
        End Property

        Public Property Sesso1() As String
            Get
                Return GetFieldString(Me(dt740_003.Sesso1Column), dt740_003.Sesso1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso1 della tabella 740_003", Value.ToString))
                Else
                    SetField(Me(dt740_003.Sesso1Column), Value, dt740_003.Sesso1Column.ColumnName)
                End If
            End Set
        End Property

        Public Property Affidamento1() As String
            Get
                Return GetFieldString(Me(dt740_003.Affidamento1Column), dt740_003.Affidamento1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Affidamento1Column), Value, dt740_003.Affidamento1Column.ColumnName)
            End Set
        End Property

        Public Property AffidoPre1() As String
            Get
                Return GetFieldString(Me(dt740_003.AffidoPre1Column), dt740_003.AffidoPre1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.AffidoPre1Column), Value, dt740_003.AffidoPre1Column.ColumnName)
            End Set
        End Property

        Public Property NumMesManMarMax1() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMesManMarMax1Column), dt740_003.NumMesManMarMax1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMesManMarMax1Column), Value, dt740_003.NumMesManMarMax1Column.ColumnName)
            End Set
        End Property

        Public Property NumMesMarMax1() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMesMarMax1Column), dt740_003.NumMesMarMax1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMesMarMax1Column), Value, dt740_003.NumMesMarMax1Column.ColumnName)
            End Set
        End Property

    End Class

End Class
