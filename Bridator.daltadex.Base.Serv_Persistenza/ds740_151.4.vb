' Exposes the columns of one row of the ds740_151 data set as typed properties, extending a row
' class that other partial declarations also build. Each getter takes the column object from
' dt740_151, reads this row's cell through the DataRow indexer and passes the cell and the column
' name to a typed GetField helper from DataRowBase. Each setter passes the cell, the new value and
' the column name to SetField. Long fields come in pairs: a read-write property and a read-only
' overload whose bolNegative flag is forwarded to GetFieldlong. With Option Strict Off, any
' mismatch between the helper return types and these property types is converted implicitly at run
' time rather than rejected by the compiler.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds740_151
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_151Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' R2RedCPB sets the pattern that every Long field below follows. The parameterless
        ''' property is the normal read-write accessor, and the overload with a Boolean argument is
        ''' its read-only variant. VB picks between them by argument count, so R2RedCPB uses the
        ''' first and R2RedCPB(True) uses the second.
        ''' </summary>
        Public Property R2RedCPB() As Long
            Get
                ' The parameterless getter always passes False as the third argument, so it
                ' returns the same value as R2RedCPB(False). What the flag changes is decided
                ' inside GetFieldlong, not here.
                Return GetFieldlong(Me(dt740_151.R2RedCPBColumn), dt740_151.R2RedCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write itself, and any conversion or check of value, happens inside SetField.
                ' This setter only chooses the target cell and the column name that goes with it.
                SetField(Me(dt740_151.R2RedCPBColumn), value, dt740_151.R2RedCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no Set block, so values can be stored only through the parameterless
        ''' R2RedCPB. An assignment to R2RedCPB(True) does not compile.
        ''' </summary>
        Public ReadOnly Property R2RedCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2RedCPBColumn), dt740_151.R2RedCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2RedMistaCPB() As Long
            Get
                ' Me(column) is the DataRow indexer, which raises an exception if
                ' R2RedMistaCPBColumn does not belong to this row's table. The column must
                ' therefore exist in the table that dt740_151 refers to.
                Return GetFieldlong(Me(dt740_151.R2RedMistaCPBColumn), dt740_151.R2RedMistaCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2RedMistaCPBColumn), value, dt740_151.R2RedMistaCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2RedMistaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2RedMistaCPBColumn), dt740_151.R2RedMistaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2RedEffettivo() As String
            Get
                ' String fields go through GetFieldString, which takes only the cell and the
                ' column name. That is why R2RedEffettivo has no bolNegative overload.
                Return GetFieldString(Me(dt740_151.R2RedEffettivoColumn), dt740_151.R2RedEffettivoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_151.R2RedEffettivoColumn), value, dt740_151.R2RedEffettivoColumn.ColumnName)
            End Set
        End Property

        Public Property ContrVers_Flag() As Short
            Get
                ' ContrVers_Flag is read through GetFieldShort, again with two arguments and no
                ' flagged overload. CalcMat12 and CalcMat16 follow the same shape.
                Return GetFieldShort(Me(dt740_151.ContrVers_FlagColumn), dt740_151.ContrVers_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_151.ContrVers_FlagColumn), value, dt740_151.ContrVers_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property R2ContrVersSucc() As Long
            Get
                ' The column object is looked up on dt740_151 at every access instead of being
                ' kept in the row. Both the cell lookup and the name passed to the helper
                ' therefore follow whatever column dt740_151 exposes at that moment.
                Return GetFieldlong(Me(dt740_151.R2ContrVersSuccColumn), dt740_151.R2ContrVersSuccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2ContrVersSuccColumn), value, dt740_151.R2ContrVersSuccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ContrVersSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2ContrVersSuccColumn), dt740_151.R2ContrVersSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A new Long field needs a matching ...Column member on dt740_151 and both properties of
        ''' the pair. The same column must be used for the cell and for the name in all three
        ''' places, or the helper receives a name that does not match the cell.
        ''' </summary>
        Public Property R2ContrPrevNoF24() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2ContrPrevNoF24Column), dt740_151.R2ContrPrevNoF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2ContrPrevNoF24Column), value, dt740_151.R2ContrPrevNoF24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ContrPrevNoF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2ContrPrevNoF24Column), dt740_151.R2ContrPrevNoF24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2CredAnnoPrec() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2CredAnnoPrecColumn), dt740_151.R2CredAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2CredAnnoPrecColumn), value, dt740_151.R2CredAnnoPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2CredAnnoPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' Like the other flagged overloads, this one forwards bolNegative unchanged, so
                ' each caller chooses the flag for each read.
                Return GetFieldlong(Me(dt740_151.R2CredAnnoPrecColumn), dt740_151.R2CredAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2CredAnnoPrecF24() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2CredAnnoPrecF24Column), dt740_151.R2CredAnnoPrecF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2CredAnnoPrecF24Column), value, dt740_151.R2CredAnnoPrecF24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2CredAnnoPrecF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2CredAnnoPrecF24Column), dt740_151.R2CredAnnoPrecF24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R2RedMin() As Long
            Get
                ' When the cell holds no value, the indexer returns DBNull.Value and this getter
                ' hands it to GetFieldlong as it is. Any null handling for R2RedMin therefore
                ' lives in that helper, not here.
                Return GetFieldlong(Me(dt740_151.R2RedMinColumn), dt740_151.R2RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2RedMinColumn), value, dt740_151.R2RedMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2RedMinColumn), dt740_151.R2RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2IvsMin() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2IvsMinColumn), dt740_151.R2IvsMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2IvsMinColumn), value, dt740_151.R2IvsMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2IvsMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2IvsMinColumn), dt740_151.R2IvsMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CalcMat12() As Short
            Get
                ' CalcMat12 is typed Short. Assigning a Long to it makes Option Strict Off insert
                ' an implicit narrowing, which throws an OverflowException for values outside the
                ' Short range: for example, 40000 fails because Short stops at 32767.
                Return GetFieldShort(Me(dt740_151.CalcMat12Column), dt740_151.CalcMat12Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_151.CalcMat12Column), value, dt740_151.CalcMat12Column.ColumnName)
            End Set
        End Property
        Public Property R2AltCon() As Long
            Get
                ' R2AltCon repeats the pair pattern exactly. Only the column member differs, so a
                ' rename on dt740_151 must be applied in all four references here.
                Return GetFieldlong(Me(dt740_151.R2AltConColumn), dt740_151.R2AltConColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2AltConColumn), value, dt740_151.R2AltConColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2AltCon(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2AltConColumn), dt740_151.R2AltConColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2QuoAss() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2QuoAssColumn), dt740_151.R2QuoAssColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2QuoAssColumn), value, dt740_151.R2QuoAssColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2QuoAss(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2QuoAssColumn), dt740_151.R2QuoAssColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2DebCred() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2DebCredColumn), dt740_151.R2DebCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter does no sign handling of its own. A negative amount such as -150 is
                ' passed to SetField as given, whatever the flagged getter later does with it.
                SetField(Me(dt740_151.R2DebCredColumn), value, dt740_151.R2DebCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2DebCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2DebCredColumn), dt740_151.R2DebCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2Credito() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2CreditoColumn), dt740_151.R2CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2CreditoColumn), value, dt740_151.R2CreditoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2Credito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2CreditoColumn), dt740_151.R2CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2CredRimboA() As Long
            Get
                ' R2CredRimboA and R2CredCompeA below are separate columns with separate pairs.
                ' Writing one does not touch the other, since each setter targets only its own
                ' cell.
                Return GetFieldlong(Me(dt740_151.R2CredRimboAColumn), dt740_151.R2CredRimboAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2CredRimboAColumn), value, dt740_151.R2CredRimboAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2CredRimboA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2CredRimboAColumn), dt740_151.R2CredRimboAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2CredCompeA() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2CredCompeAColumn), dt740_151.R2CredCompeAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2CredCompeAColumn), value, dt740_151.R2CredCompeAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2CredCompeA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2CredCompeAColumn), dt740_151.R2CredCompeAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2ResRimborso() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2ResRimborsoColumn), dt740_151.R2ResRimborsoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with the other Long setters, R2ResRimborso has a single write path. The
                ' flagged overload adds no alternative way to store a value.
                SetField(Me(dt740_151.R2ResRimborsoColumn), value, dt740_151.R2ResRimborsoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2ResRimborso(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2ResRimborsoColumn), dt740_151.R2ResRimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NewNumRataMin() As String
            Get
                ' Assigning Nothing to NewNumRataMin passes Nothing on to SetField. Whether that
                ' ends up as DBNull in the row is decided there.
                Return GetFieldString(Me(dt740_151.NewNumRataMinColumn), dt740_151.NewNumRataMinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_151.NewNumRataMinColumn), value, dt740_151.NewNumRataMinColumn.ColumnName)
            End Set
        End Property

        Public Property R2RedEccMin() As Long
            Get
                ' R2RedEccMin keeps the pair pattern. Callers that need the flagged reading must
                ' use R2RedEccMin(True) explicitly, because the plain property always asks with
                ' False.
                Return GetFieldlong(Me(dt740_151.R2RedEccMinColumn), dt740_151.R2RedEccMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2RedEccMinColumn), value, dt740_151.R2RedEccMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2RedEccMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2RedEccMinColumn), dt740_151.R2RedEccMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2IvsEcc() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2IvsEccColumn), dt740_151.R2IvsEccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2IvsEccColumn), value, dt740_151.R2IvsEccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2IvsEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2IvsEccColumn), dt740_151.R2IvsEccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CalcMat16() As Short
            Get
                ' CalcMat16 is Short like CalcMat12, with the same two-argument helper and the
                ' same risk of overflow when a wider value is assigned.
                Return GetFieldShort(Me(dt740_151.CalcMat16Column), dt740_151.CalcMat16Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_151.CalcMat16Column), value, dt740_151.CalcMat16Column.ColumnName)
            End Set
        End Property

        Public Property R2MatAff() As Long
            Get
                ' R2MatAff reads and writes its own column through the shared helpers. No value
                ' here is computed from other fields, and each property maps to exactly one cell.
                Return GetFieldlong(Me(dt740_151.R2MatAffColumn), dt740_151.R2MatAffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2MatAffColumn), value, dt740_151.R2MatAffColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R2MatAff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2MatAffColumn), dt740_151.R2MatAffColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2ScadSucc() As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2ScadSuccColumn), dt740_151.R2ScadSuccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_151.R2ScadSuccColumn), value, dt740_151.R2ScadSuccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last flagged overload. R2ScadSucc(False) and the parameterless R2ScadSucc return the
        ''' same result, because both pass False to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property R2ScadSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_151.R2ScadSuccColumn), dt740_151.R2ScadSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
