Option Strict Off
Option Explicit On

Partial Public Class ds740_012
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_012Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ImpSost24_Tass_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Tass_3Column), Me.dt740_012.ImpSost24_Tass_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_Tass_3Column), value, Me.dt740_012.ImpSost24_Tass_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_Tass_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Tass_3Column), Me.dt740_012.ImpSost24_Tass_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost24_Tass_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Tass_4Column), Me.dt740_012.ImpSost24_Tass_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_Tass_4Column), value, Me.dt740_012.ImpSost24_Tass_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_Tass_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Tass_4Column), Me.dt740_012.ImpSost24_Tass_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost24_Tass_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Tass_5Column), Me.dt740_012.ImpSost24_Tass_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost24_Tass_5Column), value, Me.dt740_012.ImpSost24_Tass_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost24_Tass_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost24_Tass_5Column), Me.dt740_012.ImpSost24_Tass_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Q14_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q14_2Column), Me.dt740_012.ImpSost25_Q14_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Q14_2Column), value, Me.dt740_012.ImpSost25_Q14_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Q14_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q14_2Column), Me.dt740_012.ImpSost25_Q14_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Q14_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q14_3Column), Me.dt740_012.ImpSost25_Q14_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Q14_3Column), value, Me.dt740_012.ImpSost25_Q14_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Q14_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q14_3Column), Me.dt740_012.ImpSost25_Q14_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Q14_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q14_4Column), Me.dt740_012.ImpSost25_Q14_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Q14_4Column), value, Me.dt740_012.ImpSost25_Q14_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q14_4Column), Me.dt740_012.ImpSost25_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Q14_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q14_5Column), Me.dt740_012.ImpSost25_Q14_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Q14_5Column), value, Me.dt740_012.ImpSost25_Q14_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q14_5Column), Me.dt740_012.ImpSost25_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Q29_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q29_2Column), Me.dt740_012.ImpSost25_Q29_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Q29_2Column), value, Me.dt740_012.ImpSost25_Q29_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Q29_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q29_2Column), Me.dt740_012.ImpSost25_Q29_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Q29_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q29_3Column), Me.dt740_012.ImpSost25_Q29_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Q29_3Column), value, Me.dt740_012.ImpSost25_Q29_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Q29_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q29_3Column), Me.dt740_012.ImpSost25_Q29_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Q29_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q29_4Column), Me.dt740_012.ImpSost25_Q29_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Q29_4Column), value, Me.dt740_012.ImpSost25_Q29_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Q29_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Q29_4Column), Me.dt740_012.ImpSost25_Q29_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Tass_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Tass_2Column), Me.dt740_012.ImpSost25_Tass_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Tass_2Column), value, Me.dt740_012.ImpSost25_Tass_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Tass_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Tass_2Column), Me.dt740_012.ImpSost25_Tass_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Tass_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Tass_3Column), Me.dt740_012.ImpSost25_Tass_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Tass_3Column), value, Me.dt740_012.ImpSost25_Tass_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Tass_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Tass_3Column), Me.dt740_012.ImpSost25_Tass_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Tass_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Tass_4Column), Me.dt740_012.ImpSost25_Tass_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Tass_4Column), value, Me.dt740_012.ImpSost25_Tass_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Tass_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Tass_4Column), Me.dt740_012.ImpSost25_Tass_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_Tass_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Tass_5Column), Me.dt740_012.ImpSost25_Tass_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_Tass_5Column), value, Me.dt740_012.ImpSost25_Tass_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_Tass_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_Tass_5Column), Me.dt740_012.ImpSost25_Tass_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_RM_SezX_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_RM_SezX_3Column), Me.dt740_012.ImpSost25_RM_SezX_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_RM_SezX_3Column), value, Me.dt740_012.ImpSost25_RM_SezX_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_RM_SezX_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_RM_SezX_3Column), Me.dt740_012.ImpSost25_RM_SezX_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost25_T116_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_T116_3Column), Me.dt740_012.ImpSost25_T116_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.ImpSost25_T116_3Column), value, Me.dt740_012.ImpSost25_T116_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost25_T116_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost25_T116_3Column), Me.dt740_012.ImpSost25_T116_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Annotazioni() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_012.AnnotazioniColumn), Me.dt740_012.AnnotazioniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.AnnotazioniColumn), value, Me.dt740_012.AnnotazioniColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_Cam() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_012.Calc_CamColumn), Me.dt740_012.Calc_CamColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Cam della tabella 740_012", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_012.Calc_CamColumn), value, Me.dt740_012.Calc_CamColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoSez() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_012.TipoSezColumn), Me.dt740_012.TipoSezColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSez della tabella 740_012", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_012.TipoSezColumn), value, Me.dt740_012.TipoSezColumn.ColumnName)
            End Set
        End Property
        
        Public Property Iscritto() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_012.IscrittoColumn), Me.dt740_012.IscrittoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IscrittoColumn), value, Me.dt740_012.IscrittoColumn.ColumnName)
            End Set
        End Property
        
        Public Property IscrittoREA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_012.IscrittoREAColumn), Me.dt740_012.IscrittoREAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.IscrittoREAColumn), value, Me.dt740_012.IscrittoREAColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodEnteLoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_012.CodEnteLocColumn), Me.dt740_012.CodEnteLocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_012.CodEnteLocColumn), value, Me.dt740_012.CodEnteLocColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoCateg() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_012.TipoCategColumn), Me.dt740_012.TipoCategColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoCateg della tabella 740_012", value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt740_012.TipoCategColumn), value, Me.dt740_012.TipoCategColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
