Partial Public Class ds740_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_155DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property D_Tot_12Column() As System.Data.DataColumn
            Get
                Return Me.dcD_Tot_12
            End Get
        End Property

        Public ReadOnly Property D_Tot_13Column() As System.Data.DataColumn
            Get
                Return Me.dcD_Tot_13
            End Get
        End Property

        Public ReadOnly Property D_Tot_14Column() As System.Data.DataColumn
            Get
                Return Me.dcD_Tot_14
            End Get
        End Property

        Public ReadOnly Property D_Tot_15Column() As System.Data.DataColumn
            Get
                Return Me.dcD_Tot_15
            End Get
        End Property

        Public ReadOnly Property D_Annota1Column() As System.Data.DataColumn
            Get
                Return Me.dcD_Annota1
            End Get
        End Property

        Public ReadOnly Property D_Annota2Column() As System.Data.DataColumn
            Get
                Return Me.dcD_Annota2
            End Get
        End Property

        Public ReadOnly Property Calc_EColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_E
            End Get
        End Property

        Public ReadOnly Property E_Plus_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_Plus_Imp
            End Get
        End Property

        Public ReadOnly Property E_Plus_11Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Plus_11
            End Get
        End Property

        Public ReadOnly Property E_Plus_12Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Plus_12
            End Get
        End Property

        Public ReadOnly Property E_Plus_13Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Plus_13
            End Get
        End Property

        Public ReadOnly Property E_Plus_14Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Plus_14
            End Get
        End Property

        Public ReadOnly Property E_Plus_15Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Plus_15
            End Get
        End Property

        Public ReadOnly Property Calc_E_07Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_E_07
            End Get
        End Property

        Public ReadOnly Property E_07_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_07_Imp
            End Get
        End Property

        Public ReadOnly Property E_07_11Column() As System.Data.DataColumn
            Get
                Return Me.dcE_07_11
            End Get
        End Property

        Public ReadOnly Property Calc_E_08Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_E_08
            End Get
        End Property

        Public ReadOnly Property E_08_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_08_Imp
            End Get
        End Property

        Public ReadOnly Property E_08_11Column() As System.Data.DataColumn
            Get
                Return Me.dcE_08_11
            End Get
        End Property

        Public ReadOnly Property E_08_12Column() As System.Data.DataColumn
            Get
                Return Me.dcE_08_12
            End Get
        End Property

        Public ReadOnly Property Calc_E_09Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_E_09
            End Get
        End Property

        Public ReadOnly Property E_09_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_09_Imp
            End Get
        End Property

        Public ReadOnly Property E_09_11Column() As System.Data.DataColumn
            Get
                Return Me.dcE_09_11
            End Get
        End Property

        Public ReadOnly Property E_09_12Column() As System.Data.DataColumn
            Get
                Return Me.dcE_09_12
            End Get
        End Property

        Public ReadOnly Property E_09_13Column() As System.Data.DataColumn
            Get
                Return Me.dcE_09_13
            End Get
        End Property

        Public ReadOnly Property Calc_E_10Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_E_10
            End Get
        End Property

        Public ReadOnly Property E_10_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_10_Imp
            End Get
        End Property

        Public ReadOnly Property E_10_11Column() As System.Data.DataColumn
            Get
                Return Me.dcE_10_11
            End Get
        End Property

        Public ReadOnly Property E_10_12Column() As System.Data.DataColumn
            Get
                Return Me.dcE_10_12
            End Get
        End Property

        Public ReadOnly Property E_10_13Column() As System.Data.DataColumn
            Get
                Return Me.dcE_10_13
            End Get
        End Property

        Public ReadOnly Property E_10_14Column() As System.Data.DataColumn
            Get
                Return Me.dcE_10_14
            End Get
        End Property

        Public ReadOnly Property Calc_E_11Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_E_11
            End Get
        End Property

        Public ReadOnly Property E_11_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_11_Imp
            End Get
        End Property

        Public ReadOnly Property E_11_11Column() As System.Data.DataColumn
            Get
                Return Me.dcE_11_11
            End Get
        End Property

        Public ReadOnly Property E_11_12Column() As System.Data.DataColumn
            Get
                Return Me.dcE_11_12
            End Get
        End Property

        Public ReadOnly Property E_11_13Column() As System.Data.DataColumn
            Get
                Return Me.dcE_11_13
            End Get
        End Property

        Public ReadOnly Property E_11_14Column() As System.Data.DataColumn
            Get
                Return Me.dcE_11_14
            End Get
        End Property

        Public ReadOnly Property E_11_15Column() As System.Data.DataColumn
            Get
                Return Me.dcE_11_15
            End Get
        End Property

        Public ReadOnly Property E_Tot_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_Tot_Imp
            End Get
        End Property

        Public ReadOnly Property E_Tot_11Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Tot_11
            End Get
        End Property

        Public ReadOnly Property E_Tot_12Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Tot_12
            End Get
        End Property

        Public ReadOnly Property E_Tot_13Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Tot_13
            End Get
        End Property

        Public ReadOnly Property E_Tot_14Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Tot_14
            End Get
        End Property

        Public ReadOnly Property E_Tot_15Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Tot_15
            End Get
        End Property

        Public ReadOnly Property E_Annota1Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Annota1
            End Get
        End Property

        Public ReadOnly Property E_Annota2Column() As System.Data.DataColumn
            Get
                Return Me.dcE_Annota2
            End Get
        End Property

        Public ReadOnly Property Calc_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_F
            End Get
        End Property

        Public ReadOnly Property F_Plus_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF_Plus_Imp
            End Get
        End Property

        Public ReadOnly Property F_Plus_SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcF_Plus_Spe
            End Get
        End Property

        Public ReadOnly Property F_Plus_11Column() As System.Data.DataColumn
            Get
                Return Me.dcF_Plus_11
            End Get
        End Property

        Public ReadOnly Property F_Plus_12Column() As System.Data.DataColumn
            Get
                Return Me.dcF_Plus_12
            End Get
        End Property

        Public ReadOnly Property Calc_F_07Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_F_07
            End Get
        End Property

        Public ReadOnly Property F_07_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF_07_Imp
            End Get
        End Property

        Public ReadOnly Property F_07_SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcF_07_Spe
            End Get
        End Property

        Public ReadOnly Property F_07_11Column() As System.Data.DataColumn
            Get
                Return Me.dcF_07_11
            End Get
        End Property

        Public ReadOnly Property F_Tot_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF_Tot_Imp
            End Get
        End Property

        Public ReadOnly Property F_Tot_SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcF_Tot_Spe
            End Get
        End Property

        Public ReadOnly Property F_Tot_11Column() As System.Data.DataColumn
            Get
                Return Me.dcF_Tot_11
            End Get
        End Property

        Public ReadOnly Property F_Tot_12Column() As System.Data.DataColumn
            Get
                Return Me.dcF_Tot_12
            End Get
        End Property

        Public ReadOnly Property F_Annota1Column() As System.Data.DataColumn
            Get
                Return Me.dcF_Annota1
            End Get
        End Property

        Public ReadOnly Property F_Annota2Column() As System.Data.DataColumn
            Get
                Return Me.dcF_Annota2
            End Get
        End Property

        Public ReadOnly Property Calc_GColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_G
            End Get
        End Property

        Public ReadOnly Property G_Calc_07Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Calc_07
            End Get
        End Property

        Public ReadOnly Property G_Calc_08Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Calc_08
            End Get
        End Property

        Public ReadOnly Property G_Calc_09Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Calc_09
            End Get
        End Property

        Public ReadOnly Property G_Calc_10Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Calc_10
            End Get
        End Property

        Public ReadOnly Property G_Calc_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Calc_11
            End Get
        End Property

        Public ReadOnly Property G_Imp_07Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Imp_07
            End Get
        End Property

        Public ReadOnly Property G_Imp_08Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Imp_08
            End Get
        End Property

        Public ReadOnly Property G_Imp_09Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Imp_09
            End Get
        End Property

        Public ReadOnly Property G_Imp_10Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Imp_10
            End Get
        End Property

        Public ReadOnly Property G_Imp_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Imp_11
            End Get
        End Property

        Public ReadOnly Property G_Plus_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Plus_11
            End Get
        End Property

        Public ReadOnly Property G_Plus_12Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Plus_12
            End Get
        End Property

        Public ReadOnly Property G_Plus_13Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Plus_13
            End Get
        End Property

        Public ReadOnly Property G_Plus_14Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Plus_14
            End Get
        End Property

        Public ReadOnly Property G_Plus_15Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Plus_15
            End Get
        End Property

        Public ReadOnly Property Calc_G_07Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_G_07
            End Get
        End Property

        Public ReadOnly Property G_07_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_07_11
            End Get
        End Property

        Public ReadOnly Property Calc_G_08Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_G_08
            End Get
        End Property

        Public ReadOnly Property G_08_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_08_11
            End Get
        End Property

        Public ReadOnly Property G_08_12Column() As System.Data.DataColumn
            Get
                Return Me.dcG_08_12
            End Get
        End Property

        Public ReadOnly Property Calc_G_09Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_G_09
            End Get
        End Property

        Public ReadOnly Property G_09_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_09_11
            End Get
        End Property

        Public ReadOnly Property G_09_12Column() As System.Data.DataColumn
            Get
                Return Me.dcG_09_12
            End Get
        End Property

        Public ReadOnly Property G_09_13Column() As System.Data.DataColumn
            Get
                Return Me.dcG_09_13
            End Get
        End Property

        Public ReadOnly Property Calc_G_10Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_G_10
            End Get
        End Property

        Public ReadOnly Property G_10_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_10_11
            End Get
        End Property

        Public ReadOnly Property G_10_12Column() As System.Data.DataColumn
            Get
                Return Me.dcG_10_12
            End Get
        End Property

        Public ReadOnly Property G_10_13Column() As System.Data.DataColumn
            Get
                Return Me.dcG_10_13
            End Get
        End Property

        Public ReadOnly Property G_10_14Column() As System.Data.DataColumn
            Get
                Return Me.dcG_10_14
            End Get
        End Property

        Public ReadOnly Property Calc_G_11Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_G_11
            End Get
        End Property

        Public ReadOnly Property G_11_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_11_11
            End Get
        End Property

        Public ReadOnly Property G_11_12Column() As System.Data.DataColumn
            Get
                Return Me.dcG_11_12
            End Get
        End Property

        Public ReadOnly Property G_11_13Column() As System.Data.DataColumn
            Get
                Return Me.dcG_11_13
            End Get
        End Property

        Public ReadOnly Property G_11_14Column() As System.Data.DataColumn
            Get
                Return Me.dcG_11_14
            End Get
        End Property

        Public ReadOnly Property G_11_15Column() As System.Data.DataColumn
            Get
                Return Me.dcG_11_15
            End Get
        End Property

        Public ReadOnly Property G_Tot_11Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Tot_11
            End Get
        End Property

        Public ReadOnly Property G_Tot_12Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Tot_12
            End Get
        End Property

        Public ReadOnly Property G_Tot_13Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Tot_13
            End Get
        End Property

        Public ReadOnly Property G_Tot_14Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Tot_14
            End Get
        End Property

        Public ReadOnly Property G_Tot_15Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Tot_15
            End Get
        End Property

        Public ReadOnly Property G_Annota1Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Annota1
            End Get
        End Property

        Public ReadOnly Property G_Annota2Column() As System.Data.DataColumn
            Get
                Return Me.dcG_Annota2
            End Get
        End Property

        Public ReadOnly Property Calc_IColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_I
            End Get
        End Property

        Public ReadOnly Property I_Calc_07Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Calc_07
            End Get
        End Property

        Public ReadOnly Property I_Calc_08Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Calc_08
            End Get
        End Property

        Public ReadOnly Property I_Calc_09Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Calc_09
            End Get
        End Property

        Public ReadOnly Property I_Calc_10Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Calc_10
            End Get
        End Property

        Public ReadOnly Property I_Calc_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Calc_11
            End Get
        End Property

        Public ReadOnly Property I_Imp_07Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Imp_07
            End Get
        End Property

        Public ReadOnly Property I_Imp_08Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Imp_08
            End Get
        End Property

        Public ReadOnly Property I_Imp_09Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Imp_09
            End Get
        End Property

        Public ReadOnly Property I_Imp_10Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Imp_10
            End Get
        End Property

        Public ReadOnly Property I_Imp_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Imp_11
            End Get
        End Property

        Public ReadOnly Property I_Plus_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Plus_11
            End Get
        End Property

        Public ReadOnly Property I_Plus_12Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Plus_12
            End Get
        End Property

        Public ReadOnly Property I_Plus_13Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Plus_13
            End Get
        End Property

        Public ReadOnly Property I_Plus_14Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Plus_14
            End Get
        End Property

        Public ReadOnly Property I_Plus_15Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Plus_15
            End Get
        End Property

        Public ReadOnly Property Calc_I_07Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_I_07
            End Get
        End Property

        Public ReadOnly Property I_07_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_07_11
            End Get
        End Property

        Public ReadOnly Property Calc_I_08Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_I_08
            End Get
        End Property

        Public ReadOnly Property I_08_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_08_11
            End Get
        End Property

        Public ReadOnly Property I_08_12Column() As System.Data.DataColumn
            Get
                Return Me.dcI_08_12
            End Get
        End Property

        Public ReadOnly Property Calc_I_09Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_I_09
            End Get
        End Property

        Public ReadOnly Property I_09_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_09_11
            End Get
        End Property

        Public ReadOnly Property I_09_12Column() As System.Data.DataColumn
            Get
                Return Me.dcI_09_12
            End Get
        End Property

        Public ReadOnly Property I_09_13Column() As System.Data.DataColumn
            Get
                Return Me.dcI_09_13
            End Get
        End Property

        Public ReadOnly Property Calc_I_10Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_I_10
            End Get
        End Property

        Public ReadOnly Property I_10_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_10_11
            End Get
        End Property

        Public ReadOnly Property I_10_12Column() As System.Data.DataColumn
            Get
                Return Me.dcI_10_12
            End Get
        End Property

        Public ReadOnly Property I_10_13Column() As System.Data.DataColumn
            Get
                Return Me.dcI_10_13
            End Get
        End Property

        Public ReadOnly Property I_10_14Column() As System.Data.DataColumn
            Get
                Return Me.dcI_10_14
            End Get
        End Property

        Public ReadOnly Property Calc_I_11Column() As System.Data.DataColumn
            Get
                Return Me.dcCalc_I_11
            End Get
        End Property

        Public ReadOnly Property I_11_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_11_11
            End Get
        End Property

        Public ReadOnly Property I_11_12Column() As System.Data.DataColumn
            Get
                Return Me.dcI_11_12
            End Get
        End Property

        Public ReadOnly Property I_11_13Column() As System.Data.DataColumn
            Get
                Return Me.dcI_11_13
            End Get
        End Property

        Public ReadOnly Property I_11_14Column() As System.Data.DataColumn
            Get
                Return Me.dcI_11_14
            End Get
        End Property

        Public ReadOnly Property I_11_15Column() As System.Data.DataColumn
            Get
                Return Me.dcI_11_15
            End Get
        End Property

        Public ReadOnly Property I_Tot_11Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Tot_11
            End Get
        End Property

        Public ReadOnly Property I_Tot_12Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Tot_12
            End Get
        End Property

        Public ReadOnly Property I_Tot_13Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Tot_13
            End Get
        End Property

        Public ReadOnly Property I_Tot_14Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Tot_14
            End Get
        End Property

        Public ReadOnly Property I_Tot_15Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Tot_15
            End Get
        End Property

        Public ReadOnly Property I_Annota1Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Annota1
            End Get
        End Property

        Public ReadOnly Property I_Annota2Column() As System.Data.DataColumn
            Get
                Return Me.dcI_Annota2
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_155Row
            Get
                Return CType(Me.Rows(index), _740_155Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As _740_155DataTable = CType(MyBase.Clone, _740_155DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_740_155Row() As _740_155Row
            Return CType(Me.NewRow, _740_155Row)
        End Function

        Public Sub Remove_740_155Row(ByVal row As _740_155Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_155Row(ByVal row As _740_155Row)
            Me.Rows.Add(row)
        End Sub

        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_155Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_155Row)
        End Function

        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_155Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_155Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_155 As _740_155DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_155 = CType(Me.Table, _740_155DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                With Me
                    Return Me.GetFieldString(.Item(Me.dt740_155.FLAGColumn), Me.dt740_155.FLAGColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    Me.SetField(.Item(Me.dt740_155.FLAGColumn), value, Me.dt740_155.FLAGColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property DatVar() As String
            Get
                With Me
                    Return Me.GetFieldString(.Item(Me.dt740_155.DatVarColumn), Me.dt740_155.DatVarColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    Me.SetField(.Item(Me.dt740_155.DatVarColumn), value, Me.dt740_155.DatVarColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property OraVar() As String
            Get
                With Me
                    Return Me.GetFieldString(.Item(Me.dt740_155.OraVarColumn), Me.dt740_155.OraVarColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    Me.SetField(.Item(Me.dt740_155.OraVarColumn), value, Me.dt740_155.OraVarColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                With Me
                    Return Me.GetFieldString(.Item(Me.dt740_155.FlagEditColumn), Me.dt740_155.FlagEditColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    Me.SetField(.Item(Me.dt740_155.FlagEditColumn), value, Me.dt740_155.FlagEditColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                With Me
                    Return Me.GetFieldString(.Item(Me.dt740_155.ChiavePadreDicColumn), Me.dt740_155.ChiavePadreDicColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    Me.SetField(.Item(Me.dt740_155.ChiavePadreDicColumn), value, Me.dt740_155.ChiavePadreDicColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                With Me
                    Return Me.GetFieldString(.Item(Me.dt740_155.ChiavePadreCustomColumn), Me.dt740_155.ChiavePadreCustomColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    Me.SetField(.Item(Me.dt740_155.ChiavePadreCustomColumn), value, Me.dt740_155.ChiavePadreCustomColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                With Me
                    Return Me.GetFieldString(.Item(Me.dt740_155.ChiaveCustomColumn), Me.dt740_155.ChiaveCustomColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    Me.SetField(.Item(Me.dt740_155.ChiaveCustomColumn), value, Me.dt740_155.ChiaveCustomColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property TipoIns() As Short
            Get
                With Me
                    Return Me.GetFieldShort(.Item(Me.dt740_155.TipoInsColumn), Me.dt740_155.TipoInsColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoIns della tabella 740_155", value.ToString))
                    Return
                End If
                With Me
                    Me.SetField(.Item(Me.dt740_155.TipoInsColumn), value, Me.dt740_155.TipoInsColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property Calc_A() As Short
            Get
                With Me
                    Return Me.GetFieldShort(.Item(Me.dt740_155.Calc_AColumn), Me.dt740_155.Calc_AColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A della tabella 740_155", value.ToString))
                    Return
                End If
                With Me
                    Me.SetField(.Item(Me.dt740_155.Calc_AColumn), value, Me.dt740_155.Calc_AColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property A_Calc_07() As Short
            Get
                With Me
                    Return Me.GetFieldShort(.Item(Me.dt740_155.A_Calc_07Column), Me.dt740_155.A_Calc_07Column.ColumnName)
                End With
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna A_Calc_07 della tabella 740_155", value.ToString))
                    Return
                End If
                With Me
                    Me.SetField(.Item(Me.dt740_155.A_Calc_07Column), value, Me.dt740_155.A_Calc_07Column.ColumnName)
                End With
            End Set
        End Property

        Public Property A_Calc_08() As Short
            Get
                With Me
                    Return Me.GetFieldShort(.Item(Me.dt740_155.A_Calc_08Column), Me.dt740_155.A_Calc_08Column.ColumnName)
                End With
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna A_Calc_08 della tabella 740_155", value.ToString))
                    Return
                End If
                With Me
                    Me.SetField(.Item(Me.dt740_155.A_Calc_08Column), value, Me.dt740_155.A_Calc_08Column.ColumnName)
                End With
            End Set
        End Property

        Public Property A_Calc_09() As Short
            Get
                With Me
                    Return Me.GetFieldShort(.Item(Me.dt740_155.A_Calc_09Column), Me.dt740_155.A_Calc_09Column.ColumnName)
                End With
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna A_Calc_09 della tabella 740_155", value.ToString))
                    Return
                End If
                With Me
                    Me.SetField(.Item(Me.dt740_155.A_Calc_09Column), value, Me.dt740_155.A_Calc_09Column.ColumnName)
                End With
            End Set
        End Property

    End Class

End Class
