' Extends the row type of table 740_450 with typed accessors for further columns. Each property
' reads its cell through a base row helper (GetFieldShort, GetFieldDec, GetFieldString or
' GetFieldInt) and writes it through SetField, passing both the cell and the column name taken
' from the table's column object. Each decimal column has two members: a read-write property that
' passes False as the sign flag to GetFieldDec, and a read-only overload that forwards the
' caller's bolNegative flag instead. The MetCalcIIAcc setter is the only one here that screens its
' input before writing.
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml.XPath
Partial Public Class ds740_450
    Inherits DataSetBase

    Partial Public Class _740_450Row
        Inherits DataRowBase

        ''' <summary>
        ''' Stored as Int16 with no range check, unlike the MetCalcIIAcc setter below.
        ''' </summary>
        Public Property MetCalcIIAcc_Calc() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_450.MetCalcIIAcc_CalcColumn), dt740_450.MetCalcIIAcc_CalcColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(dt740_450.MetCalcIIAcc_CalcColumn), value, dt740_450.MetCalcIIAcc_CalcColumn.ColumnName)
            End Set
        End Property

        Public Property MetCalcIIAcc() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_450.MetCalcIIAccColumn), dt740_450.MetCalcIIAccColumn.ColumnName)
            End Get
            Set(value As Int16)
                ' This is a substring test on the text "0|1|2", so among Int16 values only 0, 1
                ' and 2 pass. For example, 3 becomes "3" and -1 becomes "-1"; neither occurs in
                ' the text, so a message box is shown, no exception is raised and the column keeps
                ' its previous value.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna MetCalcIIAcc della tabella 740_450")
                Else
                    Me.SetField(Me(dt740_450.MetCalcIIAccColumn), value, dt740_450.MetCalcIIAccColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property MaggAccIrap() As Decimal
            Get
                ' Always passes False as the sign flag; the read-only overload below lets the
                ' caller choose it.
                Return Me.GetFieldDec(Me(dt740_450.MaggAccIrapColumn), dt740_450.MaggAccIrapColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_450.MaggAccIrapColumn), value, dt740_450.MaggAccIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Differs from the property above only in forwarding bolNegative to GetFieldDec, so
        ''' MaggAccIrap and MaggAccIrap(False) make the same call.
        ''' </summary>
        Public ReadOnly Property MaggAccIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.MaggAccIrapColumn), dt740_450.MaggAccIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MaggAccImpRedd() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.MaggAccImpReddColumn), dt740_450.MaggAccImpReddColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_450.MaggAccImpReddColumn), value, dt740_450.MaggAccImpReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as MaggAccIrap: the caller's flag goes straight to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property MaggAccImpRedd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.MaggAccImpReddColumn), dt740_450.MaggAccImpReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MaggImpSostCPB() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.MaggImpSostCPBColumn), dt740_450.MaggImpSostCPBColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_450.MaggImpSostCPBColumn), value, dt740_450.MaggImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MaggImpSostCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.MaggImpSostCPBColumn), dt740_450.MaggImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Any Int16 is written as given; the value is not checked against an allowed set.
        ''' </summary>
        Public Property Calc_M2_M37IAcc() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_450.Calc_M2_M37IAccColumn), dt740_450.Calc_M2_M37IAccColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(dt740_450.Calc_M2_M37IAccColumn), value, dt740_450.Calc_M2_M37IAccColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M2_M37IIAcc() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_450.Calc_M2_M37IIAccColumn), dt740_450.Calc_M2_M37IIAccColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(dt740_450.Calc_M2_M37IIAccColumn), value, dt740_450.Calc_M2_M37IIAccColumn.ColumnName)
            End Set
        End Property

        'Informazioni aggiuntive di sistema
        Public Property Sys_NumArc() As String
            Get
                ' The Sys_ columns go through the same base helpers as the data columns.
                Return Me.GetFieldString(Me(dt740_450.Sys_NumArcColumn), dt740_450.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_450.Sys_NumArcColumn), value, dt740_450.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter is declared Int32 and the setter takes Integer; these are the same type in
        ''' Visual Basic.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(dt740_450.Sys_IdentityColumn), dt740_450.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dt740_450.Sys_IdentityColumn), value, dt740_450.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(dt740_450.Sys_NumDicColumn), dt740_450.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dt740_450.Sys_NumDicColumn), value, dt740_450.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
