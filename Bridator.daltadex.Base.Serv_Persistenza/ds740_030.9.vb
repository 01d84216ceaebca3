' Typed accessors for one row of the 740_030 table in the ds740_030 dataset. Each property reads
' or writes its own column through helpers inherited from DataRowBase, finding the cell through
' the matching column object on dt740_030 and passing that column's ColumnName along. Numeric
' fields come in pairs: a read-write property whose getter always passes False as the last
' argument, and a read-only overload that forwards the caller's bolNegative flag to the same
' helper. Only ApplicaTass_PFPrec checks its input before writing; every other setter hands the
' value straight to SetField.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_030
    Inherits DataSetBase

    Partial Public Class _740_030Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter fixes the helper's final flag at False, so reading IIAccIrpef_Ric and reading
        ''' IIAccIrpef_Ric(False) return the same value.
        ''' </summary>
        Public Property IIAccIrpef_Ric() As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.IIAccIrpef_RicColumn), dt740_030.IIAccIrpef_RicColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_030.IIAccIrpef_RicColumn), value, dt740_030.IIAccIrpef_RicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so writes must go through the parameterless property of the
        ''' same name.
        ''' </summary>
        Public ReadOnly Property IIAccIrpef_Ric(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.IIAccIrpef_RicColumn), dt740_030.IIAccIrpef_RicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The R_IAccIrpef_Prec and R_IIAccIrpef_Prec pairs repeat the decimal pattern above, each
        ''' bound to its own column on dt740_030.
        ''' </summary>
        Public Property R_IAccIrpef_Prec() As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.R_IAccIrpef_PrecColumn), dt740_030.R_IAccIrpef_PrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_030.R_IAccIrpef_PrecColumn), value, dt740_030.R_IAccIrpef_PrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R_IAccIrpef_Prec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.R_IAccIrpef_PrecColumn), dt740_030.R_IAccIrpef_PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R_IIAccIrpef_Prec() As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.R_IIAccIrpef_PrecColumn), dt740_030.R_IIAccIrpef_PrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_030.R_IIAccIrpef_PrecColumn), value, dt740_030.R_IIAccIrpef_PrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R_IIAccIrpef_Prec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.R_IIAccIrpef_PrecColumn), dt740_030.R_IIAccIrpef_PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 fields read through GetFieldlong instead of GetFieldDec. They keep the same
        ''' pairing: the parameterless getter passes False, and the overload forwards bolNegative.
        ''' </summary>
        Public Property LM63_PFAnnoPrec() As Int64
            Get
                Return GetFieldlong(Me(dt740_030.LM63_PFAnnoPrecColumn), dt740_030.LM63_PFAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt740_030.LM63_PFAnnoPrecColumn), value, dt740_030.LM63_PFAnnoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM63_PFAnnoPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_030.LM63_PFAnnoPrecColumn), dt740_030.LM63_PFAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM34_PFAnnoPrec() As Int64
            Get
                Return GetFieldlong(Me(dt740_030.LM34_PFAnnoPrecColumn), dt740_030.LM34_PFAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt740_030.LM34_PFAnnoPrecColumn), value, dt740_030.LM34_PFAnnoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM34_PFAnnoPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_030.LM34_PFAnnoPrecColumn), dt740_030.LM34_PFAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Int16 field has no flag overload, because GetFieldShort is called with only the
        ''' cell and the column name.
        ''' </summary>
        Public Property ApplicaTass_PFPrec() As Int16
            Get
                Return GetFieldShort(Me(dt740_030.ApplicaTass_PFPrecColumn), dt740_030.ApplicaTass_PFPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Only 0, 1 and 2 pass, because the check looks for the value's text inside the
                ' literal. For example, 1 gives "1", which is found, while 3 gives "3" and -1
                ' gives "-1", and neither occurs in the literal. A two-digit value such as 12 is
                ' not a substring either.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' A rejected value shows a message box naming the value and the column, and
                    ' Exit Property then skips SetField. The cell keeps its earlier content, and
                    ' nothing is thrown here.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ApplicaTass_PFPrec della tabella 740_030", value.ToString))
                    Exit Property
                End If
                SetField(Of Int16)(Me(dt740_030.ApplicaTass_PFPrecColumn), value, dt740_030.ApplicaTass_PFPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N38 and LM45 fields each have a Dov and a Ver column, all Decimal, with the same
        ''' getter, setter and flag overload as the fields above.
        ''' </summary>
        Public Property N38MaggAccCPB_Dov() As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.N38MaggAccCPB_DovColumn), dt740_030.N38MaggAccCPB_DovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_030.N38MaggAccCPB_DovColumn), value, dt740_030.N38MaggAccCPB_DovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N38MaggAccCPB_Dov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.N38MaggAccCPB_DovColumn), dt740_030.N38MaggAccCPB_DovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N38MaggAccCPB_Ver() As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.N38MaggAccCPB_VerColumn), dt740_030.N38MaggAccCPB_VerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_030.N38MaggAccCPB_VerColumn), value, dt740_030.N38MaggAccCPB_VerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N38MaggAccCPB_Ver(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.N38MaggAccCPB_VerColumn), dt740_030.N38MaggAccCPB_VerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM45MaggAccCPB_Dov() As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.LM45MaggAccCPB_DovColumn), dt740_030.LM45MaggAccCPB_DovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_030.LM45MaggAccCPB_DovColumn), value, dt740_030.LM45MaggAccCPB_DovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM45MaggAccCPB_Dov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.LM45MaggAccCPB_DovColumn), dt740_030.LM45MaggAccCPB_DovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM45MaggAccCPB_Ver() As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.LM45MaggAccCPB_VerColumn), dt740_030.LM45MaggAccCPB_VerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt740_030.LM45MaggAccCPB_VerColumn), value, dt740_030.LM45MaggAccCPB_VerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM45MaggAccCPB_Ver(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_030.LM45MaggAccCPB_VerColumn), dt740_030.LM45MaggAccCPB_VerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Sys_ fields have only a read-write property. GetFieldString and GetFieldInt are
        ''' called without a flag, so there is no bolNegative overload for them.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_030.Sys_NumArcColumn), dt740_030.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt740_030.Sys_NumArcColumn), value, dt740_030.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity can be written like any other column, because its setter adds no guard of
        ''' its own.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_030.Sys_IdentityColumn), dt740_030.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Of Integer)(Me(dt740_030.Sys_IdentityColumn), value, dt740_030.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Reads through GetFieldInt and writes through SetField(Of Integer), the same Integer
        ''' pattern as Sys_Identity.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_030.Sys_NumDicColumn), dt740_030.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Of Integer)(Me(dt740_030.Sys_NumDicColumn), value, dt740_030.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
