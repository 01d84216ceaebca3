Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_058
    Inherits DataSetBase

    Partial Public Class _740_058Row
        Inherits DataRowBase

        Public Property LM39c1() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM39c1Column), dt740_058.LM39c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM39c1Column), Value, dt740_058.LM39c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM39c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM39c1Column), dt740_058.LM39c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM39() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM39Column), dt740_058.LM39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM39Column), Value, dt740_058.LM39Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM39(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM39Column), dt740_058.LM39Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Impresa_II() As String
            Get
                Return GetFieldString(Me(dt740_058.Impresa_IIColumn), dt740_058.Impresa_IIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_058.Impresa_IIColumn), Value, dt740_058.Impresa_IIColumn.ColumnName)
            End Set
        End Property
        Public Property Autonomo_II() As String
            Get
                Return GetFieldString(Me(dt740_058.Autonomo_IIColumn), dt740_058.Autonomo_IIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_058.Autonomo_IIColumn), Value, dt740_058.Autonomo_IIColumn.ColumnName)
            End Set
        End Property
        Public Property ImpFamBar_II() As String
            Get
                Return GetFieldString(Me(dt740_058.ImpFamBar_IIColumn), dt740_058.ImpFamBar_IIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_058.ImpFamBar_IIColumn), Value, dt740_058.ImpFamBar_IIColumn.ColumnName)
            End Set
        End Property
        Public Property LM22Categ() As Short
            Get
                Return GetFieldShort(Me(dt740_058.LM22CategColumn), dt740_058.LM22CategColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                     "Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM22Categ della tabella 740_058" _
                     , Value.ToString))
                Else
                    SetField(Me(dt740_058.LM22CategColumn), Value, dt740_058.LM22CategColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property LM23Categ() As Short
            Get
                Return GetFieldShort(Me(dt740_058.LM23CategColumn), dt740_058.LM23CategColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                     "Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM23Categ della tabella 740_058" _
                     , Value.ToString))
                Else
                    SetField(Me(dt740_058.LM23CategColumn), Value, dt740_058.LM23CategColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property LM24Categ() As Short
            Get
                Return GetFieldShort(Me(dt740_058.LM24CategColumn), dt740_058.LM24CategColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                     "Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM24Categ della tabella 740_058" _
                     , Value.ToString))
                Else
                    SetField(Me(dt740_058.LM24CategColumn), Value, dt740_058.LM24CategColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property LM25Categ() As Short
            Get
                Return GetFieldShort(Me(dt740_058.LM25CategColumn), dt740_058.LM25CategColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                     "Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM25Categ della tabella 740_058" _
                     , Value.ToString))
                Else
                    SetField(Me(dt740_058.LM25CategColumn), Value, dt740_058.LM25CategColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property LM26Categ() As Short
            Get
                Return GetFieldShort(Me(dt740_058.LM26CategColumn), dt740_058.LM26CategColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                     "Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM26Categ della tabella 740_058" _
                     , Value.ToString))
                Else
                    SetField(Me(dt740_058.LM26CategColumn), Value, dt740_058.LM26CategColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property LM27Categ() As Short
            Get
                Return GetFieldShort(Me(dt740_058.LM27CategColumn), dt740_058.LM27CategColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                     "Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM27Categ della tabella 740_058" _
                     , Value.ToString))
                Else
                    SetField(Me(dt740_058.LM27CategColumn), Value, dt740_058.LM27CategColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property LM34c3Flag() As Short
            Get
                Return GetFieldShort(Me(dt740_058.LM34c3FlagColumn), dt740_058.LM34c3FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_058.LM34c3FlagColumn), Value, dt740_058.LM34c3FlagColumn.ColumnName)
            End Set
        End Property
        Public Property LM35_AltContr() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM35_AltContrColumn), dt740_058.LM35_AltContrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM35_AltContrColumn), Value, dt740_058.LM35_AltContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM35_AltContr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM35_AltContrColumn), dt740_058.LM35_AltContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM35_CalcContrIVS() As Short
            Get
                Return GetFieldShort(Me(dt740_058.LM35_CalcContrIVSColumn), dt740_058.LM35_CalcContrIVSColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_058.LM35_CalcContrIVSColumn), Value, dt740_058.LM35_CalcContrIVSColumn.ColumnName)
            End Set
        End Property
        Public Property LM35_ContrIVS() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM35_ContrIVSColumn), dt740_058.LM35_ContrIVSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM35_ContrIVSColumn), Value, dt740_058.LM35_ContrIVSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM35_ContrIVS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM35_ContrIVSColumn), dt740_058.LM35_ContrIVSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumModSezII() As Short
            Get
                Return GetFieldShort(Me(dt740_058.NumModSezIIColumn), dt740_058.NumModSezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_058.NumModSezIIColumn), Value, dt740_058.NumModSezIIColumn.ColumnName)
            End Set
        End Property
        Public Property LM63_PFAnnoPrec() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM63_PFAnnoPrecColumn), dt740_058.LM63_PFAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM63_PFAnnoPrecColumn), Value, dt740_058.LM63_PFAnnoPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM63_PFAnnoPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM63_PFAnnoPrecColumn), dt740_058.LM63_PFAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM34_PFAnnoPrec() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM34_PFAnnoPrecColumn), dt740_058.LM34_PFAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM34_PFAnnoPrecColumn), Value, dt740_058.LM34_PFAnnoPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM34_PFAnnoPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM34_PFAnnoPrecColumn), dt740_058.LM34_PFAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ApplicaTass_PFPrecF() As Short
            Get
                Return GetFieldShort(Me(dt740_058.ApplicaTass_PFPrecFColumn), dt740_058.ApplicaTass_PFPrecFColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_058.ApplicaTass_PFPrecFColumn), Value, dt740_058.ApplicaTass_PFPrecFColumn.ColumnName)
            End Set
        End Property
        Public Property ApplicaTass_PFPrec() As Short
            Get
                Return GetFieldShort(Me(dt740_058.ApplicaTass_PFPrecColumn), dt740_058.ApplicaTass_PFPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                     "Il valore {0} non e' un valore ammesso nel combo associato alla colonna ApplicaTass_PFPrec della tabella 740_058" _
                     , Value.ToString))
                Else
                    SetField(Me(dt740_058.ApplicaTass_PFPrecColumn), Value, dt740_058.ApplicaTass_PFPrecColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property LM40c1() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c1Column), dt740_058.LM40c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM40c1Column), Value, dt740_058.LM40c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c1Column), dt740_058.LM40c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40c2() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c2Column), dt740_058.LM40c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM40c2Column), Value, dt740_058.LM40c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c2Column), dt740_058.LM40c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40c3() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c3Column), dt740_058.LM40c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM40c3Column), Value, dt740_058.LM40c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c3Column), dt740_058.LM40c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40c4() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c4Column), dt740_058.LM40c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM40c4Column), Value, dt740_058.LM40c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c4Column), dt740_058.LM40c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40c5() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c5Column), dt740_058.LM40c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM40c5Column), Value, dt740_058.LM40c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c5Column), dt740_058.LM40c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM40c6() As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c6Column), dt740_058.LM40c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_058.LM40c6Column), Value, dt740_058.LM40c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_058.LM40c6Column), dt740_058.LM40c6Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
