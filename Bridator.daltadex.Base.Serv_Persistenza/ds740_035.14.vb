' Adds typed accessors to the nested _740_035Row row of the ds740_035 data set, one set per column
' of dt740_035. Each Long field has two members: a read-write property, which reads through
' GetFieldlong with the flag fixed at False and writes through SetField, and a read-only overload
' that takes bolNegative and passes it unchanged to the same GetFieldlong call. Both members of a
' pair use the same column object and its ColumnName, so plain reads, writes and flagged reads all
' reach one stored cell. The two Short fields read through GetFieldShort, which takes no flag. No
' accessor keeps state of its own; every value lives in the row's columns.
Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_035
    Inherits DataSetBase

    Partial Public Class _740_035Row
        Inherits DataRowBase


        ''' <summary>
        ''' The caller chooses bolNegative, which reaches GetFieldlong as the third argument. Only
        ''' this flagged, read-only form is declared here for S495_Totale, so this part of the class
        ''' gives no way to assign the total.
        ''' </summary>
        Public ReadOnly Property S495_Totale(ByVal bolNegative As Boolean) As Long
            Get
                ' MyBase.Item fetches the raw cell by column object, and the same column's
                ' ColumnName goes with it, so GetFieldlong receives both the value and the name of
                ' the field it converts.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S495_TotaleColumn), Me.dt740_035.S495_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' VB lets this parameterless read-write property share its name with the read-only
        ''' overload below that takes bolNegative. A call with no argument binds here; a call with
        ''' one binds to the overload. For example, row.ReddAgeZES_RD reads with False, and
        ''' row.ReddAgeZES_RD(True) reads the same cell with True.
        ''' </summary>
        Public Property ReddAgeZES_RD() As Long
            Get
                ' Because False is hard-coded here, a plain read never passes the flag through;
                ' only the overload lets a caller set it.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZES_RDColumn), Me.dt740_035.ReddAgeZES_RDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes the raw cell, the new Value and the column name, in that order,
                ' which mirrors the getters' argument layout; a write carries no flag, so
                ' bolNegative affects reads only.
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddAgeZES_RDColumn), Value, Me.dt740_035.ReddAgeZES_RDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload uses the same column as the read-write property above. If the column is
        ''' renamed or replaced in dt740_035, both members must change together, or plain reads and
        ''' flagged reads would reach different cells.
        ''' </summary>
        Public ReadOnly Property ReddAgeZES_RD(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZES_RDColumn), Me.dt740_035.ReddAgeZES_RDColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' DiCui_RD uses the same pair pattern as ReddAgeZES_RD but has its own column, so setting
        ''' one never changes the other.
        ''' </summary>
        Public Property ReddAgeZESDiCui_RD() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RDColumn), Me.dt740_035.ReddAgeZESDiCui_RDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RDColumn), Value, Me.dt740_035.ReddAgeZESDiCui_RDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This flagged read belongs to the DiCui_RD column only; it does not combine or compare
        ''' that column with ReddAgeZES_RD.
        ''' </summary>
        Public ReadOnly Property ReddAgeZESDiCui_RD(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RDColumn), Me.dt740_035.ReddAgeZESDiCui_RDColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The RD, RF and RG suffixes repeat the two fields ReddAgeZES and ReddAgeZESDiCui across
        ''' three column sets. Each of the six properties is bound to a separate column, so a value
        ''' written under one suffix is never seen under another.
        ''' </summary>
        Public Property ReddAgeZES_RF() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZES_RFColumn), Me.dt740_035.ReddAgeZES_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddAgeZES_RFColumn), Value, Me.dt740_035.ReddAgeZES_RFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the RF column; apart from the column it reads, it is identical to the RD
        ''' overload.
        ''' </summary>
        Public ReadOnly Property ReddAgeZES_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZES_RFColumn), Me.dt740_035.ReddAgeZES_RFColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The RF counterpart of ReddAgeZESDiCui_RD keeps the same getter, setter and overload
        ''' shape; only the column object differs.
        ''' </summary>
        Public Property ReddAgeZESDiCui_RF() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RFColumn), Me.dt740_035.ReddAgeZESDiCui_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RFColumn), Value, Me.dt740_035.ReddAgeZESDiCui_RFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAgeZESDiCui_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RFColumn), Me.dt740_035.ReddAgeZESDiCui_RFColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The RG set closes the three-way repetition, and each getter here still fixes the flag at
        ''' False.
        ''' </summary>
        Public Property ReddAgeZES_RG() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZES_RGColumn), Me.dt740_035.ReddAgeZES_RGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddAgeZES_RGColumn), Value, Me.dt740_035.ReddAgeZES_RGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAgeZES_RG(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZES_RGColumn), Me.dt740_035.ReddAgeZES_RGColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The RG DiCui column is read and written like its RD and RF twins; nothing in these
        ''' accessors keeps the three in step.
        ''' </summary>
        Public Property ReddAgeZESDiCui_RG() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RGColumn), Me.dt740_035.ReddAgeZESDiCui_RGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RGColumn), Value, Me.dt740_035.ReddAgeZESDiCui_RGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAgeZESDiCui_RG(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddAgeZESDiCui_RGColumn), Me.dt740_035.ReddAgeZESDiCui_RGColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S495_RF, S495_RG and S495_RD are three separate columns. S495_Totale reads its own
        ''' column and is not computed from them in these accessors, so any code that writes the
        ''' parts must also set the total if the two are meant to match.
        ''' </summary>
        Public Property S495_RF() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S495_RFColumn), Me.dt740_035.S495_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.S495_RFColumn), Value, Me.dt740_035.S495_RFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S495_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S495_RFColumn), Me.dt740_035.S495_RFColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The S495_RG pair follows the same read-with-False, write-without-flag rule as every
        ''' other Long field.
        ''' </summary>
        Public Property S495_RG() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S495_RGColumn), Me.dt740_035.S495_RGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.S495_RGColumn), Value, Me.dt740_035.S495_RGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S495_RG(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S495_RGColumn), Me.dt740_035.S495_RGColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S495_RD is listed after RF and RG here, but the order of declaration has no effect; each
        ''' property goes to its column by object, not by position.
        ''' </summary>
        Public Property S495_RD() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S495_RDColumn), Me.dt740_035.S495_RDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.S495_RDColumn), Value, Me.dt740_035.S495_RDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S495_RD(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S495_RDColumn), Me.dt740_035.S495_RDColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' A Short field read through GetFieldShort, which takes only the cell and the column name.
        ''' It has no flagged overload, so bolNegative does not apply to the two Short fields.
        ''' </summary>
        Public Property NumModIdNazionale() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_035.NumModIdNazionaleColumn), Me.dt740_035.NumModIdNazionaleColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is a Short here, so SetField receives a Short rather than a Long; the same
                ' SetField name handles both value types.
                MyBase.SetField(MyBase.Item(Me.dt740_035.NumModIdNazionaleColumn), Value, Me.dt740_035.NumModIdNazionaleColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The second Short field is built exactly like NumModIdNazionale but has its own column.
        ''' </summary>
        Public Property NumModRiconciliaNaz() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_035.NumModRiconciliaNazColumn), Me.dt740_035.NumModRiconciliaNazColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_035.NumModRiconciliaNazColumn), Value, Me.dt740_035.NumModRiconciliaNazColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' ReddLM36_LavAut_CP, ReddRE_LavAut_CP and ReddRH_LavAut_CP are three independent Long
        ''' columns that share the LavAut_CP suffix. Each has its own read-write property and
        ''' flagged read-only pair.
        ''' </summary>
        Public Property ReddLM36_LavAut_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddLM36_LavAut_CPColumn), Me.dt740_035.ReddLM36_LavAut_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddLM36_LavAut_CPColumn), Value, Me.dt740_035.ReddLM36_LavAut_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddLM36_LavAut_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddLM36_LavAut_CPColumn), Me.dt740_035.ReddLM36_LavAut_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The ReddRE column's getter fixes the flag at False, like its LM36 and RH neighbours.
        ''' </summary>
        Public Property ReddRE_LavAut_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddRE_LavAut_CPColumn), Me.dt740_035.ReddRE_LavAut_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddRE_LavAut_CPColumn), Value, Me.dt740_035.ReddRE_LavAut_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddRE_LavAut_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddRE_LavAut_CPColumn), Me.dt740_035.ReddRE_LavAut_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Writing this column leaves the other two LavAut_CP columns untouched.
        ''' </summary>
        Public Property ReddRH_LavAut_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddRH_LavAut_CPColumn), Me.dt740_035.ReddRH_LavAut_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.ReddRH_LavAut_CPColumn), Value, Me.dt740_035.ReddRH_LavAut_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddRH_LavAut_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.ReddRH_LavAut_CPColumn), Me.dt740_035.ReddRH_LavAut_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The _1_CP properties (LMAut, S8, PerdIllAut, S8Ill, TotPerditeAut) form one block. The
        ''' _2_CP properties further down reuse the same names with the digit 2 and are bound to
        ''' their own columns.
        ''' </summary>
        Public Property LMAut_1_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.LMAut_1_CPColumn), Me.dt740_035.LMAut_1_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.LMAut_1_CPColumn), Value, Me.dt740_035.LMAut_1_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LMAut_1_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.LMAut_1_CPColumn), Me.dt740_035.LMAut_1_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The S8_1_CP pair reads and writes its own column and does not depend on LMAut_1_CP.
        ''' </summary>
        Public Property S8_1_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S8_1_CPColumn), Me.dt740_035.S8_1_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.S8_1_CPColumn), Value, Me.dt740_035.S8_1_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8_1_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S8_1_CPColumn), Me.dt740_035.S8_1_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' PerdIllAut_1_CP and S8Ill_1_CP below are two separate columns, each with the full pair
        ''' of accessors.
        ''' </summary>
        Public Property PerdIllAut_1_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.PerdIllAut_1_CPColumn), Me.dt740_035.PerdIllAut_1_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.PerdIllAut_1_CPColumn), Value, Me.dt740_035.PerdIllAut_1_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIllAut_1_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.PerdIllAut_1_CPColumn), Me.dt740_035.PerdIllAut_1_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S8Ill_1_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S8Ill_1_CPColumn), Me.dt740_035.S8Ill_1_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.S8Ill_1_CPColumn), Value, Me.dt740_035.S8Ill_1_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8Ill_1_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S8Ill_1_CPColumn), Me.dt740_035.S8Ill_1_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' TotPerditeAut_1_CP is stored in its own column like the others. These accessors never
        ''' add the other _1_CP values into it, so code that changes them must also set this total
        ''' if it is meant to match.
        ''' </summary>
        Public Property TotPerditeAut_1_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.TotPerditeAut_1_CPColumn), Me.dt740_035.TotPerditeAut_1_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.TotPerditeAut_1_CPColumn), Value, Me.dt740_035.TotPerditeAut_1_CPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of the total gives the same cell as the plain getter; only the flag
        ''' passed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property TotPerditeAut_1_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.TotPerditeAut_1_CPColumn), Me.dt740_035.TotPerditeAut_1_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This property opens the _2_CP block and is bound to the LMAut_2_CP column, not to
        ''' LMAut_1_CP.
        ''' </summary>
        Public Property LMAut_2_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.LMAut_2_CPColumn), Me.dt740_035.LMAut_2_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.LMAut_2_CPColumn), Value, Me.dt740_035.LMAut_2_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LMAut_2_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.LMAut_2_CPColumn), Me.dt740_035.LMAut_2_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S8_2_CP mirrors S8_1_CP but on its own column, so the two blocks can hold different
        ''' values at the same time.
        ''' </summary>
        Public Property S8_2_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S8_2_CPColumn), Me.dt740_035.S8_2_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.S8_2_CPColumn), Value, Me.dt740_035.S8_2_CPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8_2_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.S8_2_CPColumn), Me.dt740_035.S8_2_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter fixes the flag at False and the setter passes the raw Long, the same rule
        ''' that applies to the _1_CP counterpart.
        ''' </summary>
        Public Property PerdIllAut_2_CP() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.PerdIllAut_2_CPColumn), Me.dt740_035.PerdIllAut_2_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_035.PerdIllAut_2_CPColumn), Value, Me.dt740_035.PerdIllAut_2_CPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This flagged read of PerdIllAut_2_CP is the last accessor in the row class, and it
        ''' follows the same pass-through rule as every other bolNegative overload.
        ''' </summary>
        Public ReadOnly Property PerdIllAut_2_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_035.PerdIllAut_2_CPColumn), Me.dt740_035.PerdIllAut_2_CPColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
