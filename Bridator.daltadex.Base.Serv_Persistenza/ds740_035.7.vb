' Provides typed access to one row of the 740_035 table, built on DataRowBase. Each Long column's
' getter and setter call the base helpers GetFieldlong and SetField. They pass the current cell
' value, read through the row's DataColumn indexer, together with the column name. Every Long
' column has a read-only overload whose Boolean is forwarded unchanged to GetFieldlong; all but
' PerdIllAut_5 also have a plain read/write property whose getter always passes False.
' UtiPerdImpr_LM is a Short flag read through GetFieldShort and checked before writing. The class
' keeps no state of its own, so each read or write goes straight to the underlying DataRow.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_035
    Inherits DataSetBase

    Partial Public Class _740_035Row
        Inherits DataRowBase

        ''' <summary>
        ''' PerdIllAut_5 is the one Long column declared here only in this read-only, flag-taking
        ''' form, so nothing in this class assigns it.
        ''' </summary>
        Public ReadOnly Property PerdIllAut_5(bolNegative As Boolean) As Long
            Get
                ' Me(column) gives GetFieldlong the raw cell value, the column name travels
                ' alongside it, and bolNegative is passed through without change.
                Return MyBase.GetFieldlong(Me(dt740_035.PerdIllAut_5Column), dt740_035.PerdIllAut_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S8Ill_5 shows the shape repeated for each Long column below: a read/write property plus
        ''' a read-only overload of the same name, which VB tells apart by the Boolean parameter.
        ''' </summary>
        Public Property S8Ill_5 As Long
            Get
                ' The plain getter fixes the flag at False, so reading S8Ill_5 gives the same
                ' result as S8Ill_5(False).
                Return MyBase.GetFieldlong(Me(dt740_035.S8Ill_5Column), dt740_035.S8Ill_5Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The write goes through the base SetField with the target cell and column name;
                ' no range or sign check is made on the Long in this class.
                MyBase.SetField(Me(dt740_035.S8Ill_5Column), value, dt740_035.S8Ill_5Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S8Ill_5(True) reaches GetFieldlong with True, while the parameterless form above always
        ''' sends False; the overload is read-only, so values are never written with the flag.
        ''' </summary>
        Public ReadOnly Property S8Ill_5(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.S8Ill_5Column), dt740_035.S8Ill_5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same read/write-plus-overload shape as S8Ill_5, bound to the TotPerditeAut_5 column.
        ''' </summary>
        Public Property TotPerditeAut_5 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.TotPerditeAut_5Column), dt740_035.TotPerditeAut_5Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.TotPerditeAut_5Column), value, dt740_035.TotPerditeAut_5Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The caller's Boolean decides how GetFieldlong treats the value; TotPerditeAut_5 alone is
        ''' equivalent to TotPerditeAut_5(False).
        ''' </summary>
        Public ReadOnly Property TotPerditeAut_5(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.TotPerditeAut_5Column), dt740_035.TotPerditeAut_5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S10NoLimit follows the same pattern; its column object and ColumnName both come from
        ''' dt740_035, so getter, setter and overload all address the same cell.
        ''' </summary>
        Public Property S10NoLimit As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.S10NoLimitColumn), dt740_035.S10NoLimitColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.S10NoLimitColumn), value, dt740_035.S10NoLimitColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag-taking read of S10NoLimit, forwarded unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S10NoLimit(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.S10NoLimitColumn), dt740_035.S10NoLimitColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S11Limitata and S11Piena are separate columns with identical accessor bodies; an edit to
        ''' the access pattern must be repeated in each.
        ''' </summary>
        Public Property S11Limitata As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.S11LimitataColumn), dt740_035.S11LimitataColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.S11LimitataColumn), value, dt740_035.S11LimitataColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag-taking read of S11Limitata.
        ''' </summary>
        Public ReadOnly Property S11Limitata(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.S11LimitataColumn), dt740_035.S11LimitataColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S11Piena read/write pair; writes go straight to the row through SetField with no check.
        ''' </summary>
        Public Property S11Piena As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.S11PienaColumn), dt740_035.S11PienaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.S11PienaColumn), value, dt740_035.S11PienaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag-taking read of S11Piena.
        ''' </summary>
        Public ReadOnly Property S11Piena(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.S11PienaColumn), dt740_035.S11PienaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' LimitRSOrd follows the standard Long pattern; the default read passes False.
        ''' </summary>
        Public Property LimitRSOrd As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.LimitRSOrdColumn), dt740_035.LimitRSOrdColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.LimitRSOrdColumn), value, dt740_035.LimitRSOrdColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag-taking read of LimitRSOrd.
        ''' </summary>
        Public ReadOnly Property LimitRSOrd(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.LimitRSOrdColumn), dt740_035.LimitRSOrdColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' NoLimitRS follows the same pattern as LimitRSOrd but is bound to its own column.
        ''' </summary>
        Public Property NoLimitRS As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.NoLimitRSColumn), dt740_035.NoLimitRSColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.NoLimitRSColumn), value, dt740_035.NoLimitRSColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag-taking read of NoLimitRS.
        ''' </summary>
        Public ReadOnly Property NoLimitRS(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.NoLimitRSColumn), dt740_035.NoLimitRSColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Flag column held as Short and read through GetFieldShort, which takes no Boolean, so it
        ''' has no flag-taking overload.
        ''' </summary>
        Public Property UtiPerdImpr_LM As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_035.UtiPerdImpr_LMColumn), dt740_035.UtiPerdImpr_LMColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The check is a substring test on the text "0|1". A Short's text holds only
                ' digits and an optional minus sign, so only 0 and 1 match. For example 1 gives
                ' "1", which is found, while 2 gives "2" and -1 gives "-1", neither of which is
                ' found.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value opens a message box, in Italian, naming the value, the
                    ' column and the table, and is then discarded. No exception is raised and the
                    ' cell keeps its previous value, so the caller gets no signal from the call
                    ' itself.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiPerdImpr_LM della tabella 740_035", value.ToString))
                Else
                    ' Only values that passed the 0/1 test reach SetField.
                    MyBase.SetField(Me(dt740_035.UtiPerdImpr_LMColumn), value, dt740_035.UtiPerdImpr_LMColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' PerdImprLM_1 through PerdImprLM_5 are five columns with identical accessors that differ
        ''' only in the column referenced.
        ''' </summary>
        Public Property PerdImprLM_1 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_1Column), dt740_035.PerdImprLM_1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.PerdImprLM_1Column), value, dt740_035.PerdImprLM_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of PerdImprLM_1.
        ''' </summary>
        Public ReadOnly Property PerdImprLM_1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_1Column), dt740_035.PerdImprLM_1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Second of the five PerdImprLM columns; same pattern.
        ''' </summary>
        Public Property PerdImprLM_2 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_2Column), dt740_035.PerdImprLM_2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.PerdImprLM_2Column), value, dt740_035.PerdImprLM_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of PerdImprLM_2.
        ''' </summary>
        Public ReadOnly Property PerdImprLM_2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_2Column), dt740_035.PerdImprLM_2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Third of the five PerdImprLM columns.
        ''' </summary>
        Public Property PerdImprLM_3 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_3Column), dt740_035.PerdImprLM_3Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.PerdImprLM_3Column), value, dt740_035.PerdImprLM_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of PerdImprLM_3.
        ''' </summary>
        Public ReadOnly Property PerdImprLM_3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_3Column), dt740_035.PerdImprLM_3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Fourth of the five PerdImprLM columns.
        ''' </summary>
        Public Property PerdImprLM_4 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_4Column), dt740_035.PerdImprLM_4Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.PerdImprLM_4Column), value, dt740_035.PerdImprLM_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of PerdImprLM_4.
        ''' </summary>
        Public ReadOnly Property PerdImprLM_4(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_4Column), dt740_035.PerdImprLM_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the five PerdImprLM columns.
        ''' </summary>
        Public Property PerdImprLM_5 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_5Column), dt740_035.PerdImprLM_5Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.PerdImprLM_5Column), value, dt740_035.PerdImprLM_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of PerdImprLM_5.
        ''' </summary>
        Public ReadOnly Property PerdImprLM_5(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprLM_5Column), dt740_035.PerdImprLM_5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' PerdImprIllLM is a separate column from the five numbered ones and has its own pair.
        ''' </summary>
        Public Property PerdImprIllLM As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprIllLMColumn), dt740_035.PerdImprIllLMColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.PerdImprIllLMColumn), value, dt740_035.PerdImprIllLMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of PerdImprIllLM.
        ''' </summary>
        Public ReadOnly Property PerdImprIllLM(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.PerdImprIllLMColumn), dt740_035.PerdImprIllLMColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ImpresaS9_1 through ImpresaS9_4 form another numbered run with identical accessors,
        ''' followed by ImpresaS9_NoLimit.
        ''' </summary>
        Public Property ImpresaS9_1 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_1Column), dt740_035.ImpresaS9_1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.ImpresaS9_1Column), value, dt740_035.ImpresaS9_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of ImpresaS9_1.
        ''' </summary>
        Public ReadOnly Property ImpresaS9_1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_1Column), dt740_035.ImpresaS9_1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Second of the numbered ImpresaS9 columns.
        ''' </summary>
        Public Property ImpresaS9_2 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_2Column), dt740_035.ImpresaS9_2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.ImpresaS9_2Column), value, dt740_035.ImpresaS9_2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag-taking read of ImpresaS9_2.
        ''' </summary>
        Public ReadOnly Property ImpresaS9_2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_2Column), dt740_035.ImpresaS9_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third of the numbered ImpresaS9 columns.
        ''' </summary>
        Public Property ImpresaS9_3 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_3Column), dt740_035.ImpresaS9_3Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.ImpresaS9_3Column), value, dt740_035.ImpresaS9_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of ImpresaS9_3.
        ''' </summary>
        Public ReadOnly Property ImpresaS9_3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_3Column), dt740_035.ImpresaS9_3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Fourth of the numbered ImpresaS9 columns.
        ''' </summary>
        Public Property ImpresaS9_4 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_4Column), dt740_035.ImpresaS9_4Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.ImpresaS9_4Column), value, dt740_035.ImpresaS9_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of ImpresaS9_4.
        ''' </summary>
        Public ReadOnly Property ImpresaS9_4(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_4Column), dt740_035.ImpresaS9_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpresaS9_NoLimit uses the same accessor shape as the numbered ImpresaS9 columns but is
        ''' bound to its own column.
        ''' </summary>
        Public Property ImpresaS9_NoLimit As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_NoLimitColumn), dt740_035.ImpresaS9_NoLimitColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.ImpresaS9_NoLimitColumn), value, dt740_035.ImpresaS9_NoLimitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of ImpresaS9_NoLimit.
        ''' </summary>
        Public ReadOnly Property ImpresaS9_NoLimit(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.ImpresaS9_NoLimitColumn), dt740_035.ImpresaS9_NoLimitColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' NoLimitF, NoLimitG and NoLimitHContOrd close the row with the same
        ''' read/write-plus-overload pattern.
        ''' </summary>
        Public Property NoLimitF As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.NoLimitFColumn), dt740_035.NoLimitFColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.NoLimitFColumn), value, dt740_035.NoLimitFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of NoLimitF.
        ''' </summary>
        Public ReadOnly Property NoLimitF(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.NoLimitFColumn), dt740_035.NoLimitFColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' NoLimitG read/write pair; the default read passes False.
        ''' </summary>
        Public Property NoLimitG As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.NoLimitGColumn), dt740_035.NoLimitGColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.NoLimitGColumn), value, dt740_035.NoLimitGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of NoLimitG.
        ''' </summary>
        Public ReadOnly Property NoLimitG(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.NoLimitGColumn), dt740_035.NoLimitGColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' NoLimitHContOrd read/write pair, the last column accessor in the row class.
        ''' </summary>
        Public Property NoLimitHContOrd As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.NoLimitHContOrdColumn), dt740_035.NoLimitHContOrdColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt740_035.NoLimitHContOrdColumn), value, dt740_035.NoLimitHContOrdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of NoLimitHContOrd, forwarded unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property NoLimitHContOrd(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_035.NoLimitHContOrdColumn), dt740_035.NoLimitHContOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class 'Fine Classe _740_035Row

End Class
