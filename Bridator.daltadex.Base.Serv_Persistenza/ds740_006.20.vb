Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase

    Partial Public Class _740_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Forwards the caller's bolNegative to GetFieldlong unchanged, so the sign convention
        ''' stays entirely inside GetFieldlong. This form is read-only, so it cannot be used to
        ''' store a value.
        ''' </summary>
        Public ReadOnly Property IASAltreAtt_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) yields the raw cell as Object, which can be DBNull.Value. Conversion
                ' to Long is handed to GetFieldlong, because a plain CLng on a DBNull cell would
                ' throw InvalidCastException. Reading a row in the Deleted state through the
                ' indexer throws in ADO.NET before GetFieldlong is reached.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAltreAtt_c1Column), Me.dt740_006.IASAltreAtt_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write form of the item. It shares its name with the read-only flag overload that
        ''' follows, and VB chooses between them by whether an argument is supplied.
        ''' </summary>
        Public Property IASAltreAtt_c2() As Long
            Get
                ' The plain getter always passes False, so it returns the amount with its stored
                ' sign. Only the flag overload lets a caller ask for the reversed sign.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAltreAtt_c2Column), Me.dt740_006.IASAltreAtt_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter stores the value exactly as given. A value obtained through a
                ' True-flag getter would therefore be saved with its sign flipped if written back
                ' here. The current cell and the column name both come from the same column
                ' object, so they cannot refer to different columns.
                Me.SetField(Me(Me.dt740_006.IASAltreAtt_c2Column), Value, Me.dt740_006.IASAltreAtt_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads IASAltreAtt_c2 by parameter count. A call such as row.IASAltreAtt_c2(True)
        ''' resolves to this read-only form, while any assignment resolves to the parameterless
        ''' property above. Following the section's convention, a stored 1200 reads as 1200 with
        ''' False and as -1200 with True. Reading never changes the stored cell. The same pair of
        ''' forms repeats for every item below.
        ''' </summary>
        Public ReadOnly Property IASAltreAtt_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Me.GetFieldlong dispatches through the row object, so an override or Shadows
                ' member declared on _740_006Row would be used here. The MyBase calls in the other
                ' part of this class go straight to DataRowBase, which means switching between Me
                ' and MyBase is not a neutral edit if such a member exists.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAltreAtt_c2Column), Me.dt740_006.IASAltreAtt_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Under Option Strict Off, an assignment such as row.IASPartec_c1 = 12.5 compiles and
        ''' converts the Double to Long with banker's rounding, so it stores 12, while 13.5 stores
        ''' 14. A String such as "1200" converts to 1200. A non-numeric String throws
        ''' InvalidCastException during the conversion, before the setter body runs.
        ''' </summary>
        Public Property IASPartec_c1() As Long
            Get
                ' The column is fetched from dt740_006 on every read and nothing is cached in the
                ' row. Two consecutive reads can therefore return different values if the cell was
                ' written in between, including by code that edits the DataRow directly instead of
                ' going through these properties.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASPartec_c1Column), Me.dt740_006.IASPartec_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with the other setters, the value is written without regard to sign. Callers
                ' that want a reversed amount must negate it themselves before assigning.
                Me.SetField(Me(Me.dt740_006.IASPartec_c1Column), Value, Me.dt740_006.IASPartec_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With Option Strict Off the Boolean argument also accepts numbers. row.IASPartec_c1(0)
        ''' reads with False, and row.IASPartec_c1(5) reads with True, because any nonzero Integer
        ''' converts to True. A String argument such as "True" converts as well, while "yes" throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property IASPartec_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Between BeginEdit and EndEdit the DataRow indexer returns the proposed version.
                ' This read therefore sees a value just assigned through the setter even though it
                ' is not yet committed, and after CancelEdit it sees the earlier value again.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASPartec_c1Column), Me.dt740_006.IASPartec_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASPartec_c2() As Long
            Get
                ' ColumnName is read from the column object on each call rather than written as a
                ' literal. The name handed to GetFieldlong therefore always matches the column's
                ' current name in the table schema.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASPartec_c2Column), Me.dt740_006.IASPartec_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(column) is evaluated before SetField is entered, so the setter reads the cell
                ' first. On a Deleted row an assignment therefore throws in the indexer before any
                ' write is attempted.
                Me.SetField(Me(Me.dt740_006.IASPartec_c2Column), Value, Me.dt740_006.IASPartec_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASPartec_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASPartec_c2Column), Me.dt740_006.IASPartec_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IASAltreAttFin_c1 and IASAltreAtt_c1 are different columns despite the shared prefix.
        ''' Each property binds only its own Column member, so an edit meant for one must not be
        ''' copied to the other by name matching.
        ''' </summary>
        Public Property IASAltreAttFin_c1() As Long
            Get
                ' A Long holds up to 9,223,372,036,854,775,807, so amounts fit here without
                ' overflow. A caller in an Option Strict Off file that stores the result in an
                ' Integer compiles silently, and it throws OverflowException only once the value
                ' exceeds 2,147,483,647.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAltreAttFin_c1Column), Me.dt740_006.IASAltreAttFin_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning a Double beyond the Long range, such as 1E+19, throws
                ' OverflowException during the implicit conversion to the Value parameter, so
                ' SetField never receives it.
                Me.SetField(Me(Me.dt740_006.IASAltreAttFin_c1Column), Value, Me.dt740_006.IASAltreAttFin_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAltreAttFin_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAltreAttFin_c1Column), Me.dt740_006.IASAltreAttFin_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASAltreAttFin_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAltreAttFin_c2Column), Me.dt740_006.IASAltreAttFin_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASAltreAttFin_c2Column), Value, Me.dt740_006.IASAltreAttFin_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAltreAttFin_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAltreAttFin_c2Column), Me.dt740_006.IASAltreAttFin_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every accessor names its column three times: once in the getter, once in the setter and
        ''' once in the overload, and the setter line alone names it twice. When an item is added by
        ''' copying a pair, all of these references must change together. A stale reference would
        ''' make the getter and setter address different cells.
        ''' </summary>
        Public Property IASImpDiff_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASImpDiff_c1Column), Me.dt740_006.IASImpDiff_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASImpDiff_c1Column), Value, Me.dt740_006.IASImpDiff_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASImpDiff_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASImpDiff_c1Column), Me.dt740_006.IASImpDiff_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASImpDiff_c2() As Long
            Get
                ' Reading is side-effect free at this level. The getter only passes the cell, the
                ' name and False to GetFieldlong and returns its result unchanged.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASImpDiff_c2Column), Me.dt740_006.IASImpDiff_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASImpDiff_c2Column), Value, Me.dt740_006.IASImpDiff_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASImpDiff_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASImpDiff_c2Column), Me.dt740_006.IASImpDiff_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' All accessors in this file are Long-typed. Every read goes through GetFieldlong with a
        ''' Long result, and every write passes a Long to SetField, so no Short or String conversion
        ''' rules apply to these items.
        ''' </summary>
        Public Property IASInvImm_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASInvImm_c1Column), Me.dt740_006.IASInvImm_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASInvImm_c1Column), Value, Me.dt740_006.IASInvImm_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASInvImm_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASInvImm_c1Column), Me.dt740_006.IASInvImm_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASInvImm_c2() As Long
            Get
                ' The _c2 column of each pair is reached only through its own Column member.
                ' Reading IASInvImm_c1 never touches IASInvImm_c2Column, even though the two names
                ' differ by a single character.
                Return Me.GetFieldlong(Me(Me.dt740_006.IASInvImm_c2Column), Me.dt740_006.IASInvImm_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASInvImm_c2Column), Value, Me.dt740_006.IASInvImm_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASInvImm_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASInvImm_c2Column), Me.dt740_006.IASInvImm_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Member order in this file has no effect on behaviour. VB resolves each property by its
        ''' name and argument list, so the items can be regrouped without changing any call site.
        ''' </summary>
        Public Property IASRim_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASRim_c1Column), Me.dt740_006.IASRim_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASRim_c1Column), Value, Me.dt740_006.IASRim_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASRim_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASRim_c1Column), Me.dt740_006.IASRim_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A call written as row.IASRim_c2() with empty parentheses still binds to this
        ''' parameterless property. Only a call that supplies an argument selects the read-only
        ''' overload.
        ''' </summary>
        Public Property IASRim_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASRim_c2Column), Me.dt740_006.IASRim_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASRim_c2Column), Value, Me.dt740_006.IASRim_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASRim_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASRim_c2Column), Me.dt740_006.IASRim_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IASCrediti_c1 is written exactly as given, with no range check in this accessor. A zero
        ''' or negative amount reaches SetField as it is, and any validation is up to SetField or
        ''' the caller.
        ''' </summary>
        Public Property IASCrediti_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASCrediti_c1Column), Me.dt740_006.IASCrediti_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASCrediti_c1Column), Value, Me.dt740_006.IASCrediti_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASCrediti_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASCrediti_c1Column), Me.dt740_006.IASCrediti_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASCrediti_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASCrediti_c2Column), Me.dt740_006.IASCrediti_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASCrediti_c2Column), Value, Me.dt740_006.IASCrediti_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASCrediti_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASCrediti_c2Column), Me.dt740_006.IASCrediti_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IASAttFin_c1 is a different column from IASAltreAttFin_c1 above, because the names
        ''' differ only by an inner word. Check the Column member rather than the property name when
        ''' editing either one.
        ''' </summary>
        Public Property IASAttFin_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAttFin_c1Column), Me.dt740_006.IASAttFin_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASAttFin_c1Column), Value, Me.dt740_006.IASAttFin_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAttFin_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAttFin_c1Column), Me.dt740_006.IASAttFin_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each getter passes the cell value itself, not the row or the column. Whatever
        ''' GetFieldlong does with DBNull or an unexpected cell type therefore applies uniformly to
        ''' every item in this file.
        ''' </summary>
        Public Property IASAttFin_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAttFin_c2Column), Me.dt740_006.IASAttFin_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.IASAttFin_c2Column), Value, Me.dt740_006.IASAttFin_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAttFin_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.IASAttFin_c2Column), Me.dt740_006.IASAttFin_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The FondiLiq, LavCorso and CapSociale items carry no IAS prefix, but they use the same
        ''' accessor shape and the same helper calls as the IAS items. A change to the pattern must
        ''' be applied to them too.
        ''' </summary>
        Public Property FondiLiq_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.FondiLiq_c1Column), Me.dt740_006.FondiLiq_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.FondiLiq_c1Column), Value, Me.dt740_006.FondiLiq_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FondiLiq_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.FondiLiq_c1Column), Me.dt740_006.FondiLiq_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FondiLiq_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.FondiLiq_c2Column), Me.dt740_006.FondiLiq_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.FondiLiq_c2Column), Value, Me.dt740_006.FondiLiq_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FondiLiq_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.FondiLiq_c2Column), Me.dt740_006.FondiLiq_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The LavCorso_c1 setter and getter form a round trip only when read with the plain
        ''' getter. The flag overload passes the caller's Boolean through, so its result depends on
        ''' GetFieldlong and not on this property.
        ''' </summary>
        Public Property LavCorso_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.LavCorso_c1Column), Me.dt740_006.LavCorso_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.LavCorso_c1Column), Value, Me.dt740_006.LavCorso_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LavCorso_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.LavCorso_c1Column), Me.dt740_006.LavCorso_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LavCorso_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.LavCorso_c2Column), Me.dt740_006.LavCorso_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.LavCorso_c2Column), Value, Me.dt740_006.LavCorso_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LavCorso_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.LavCorso_c2Column), Me.dt740_006.LavCorso_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CapSociale_c1 and CapSociale_c2 are independent cells. Writing one leaves the other and
        ''' CapSociale_c3 unchanged, and nothing here checks that they agree.
        ''' </summary>
        Public Property CapSociale_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CapSociale_c1Column), Me.dt740_006.CapSociale_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.CapSociale_c1Column), Value, Me.dt740_006.CapSociale_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CapSociale_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CapSociale_c1Column), Me.dt740_006.CapSociale_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CapSociale_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CapSociale_c2Column), Me.dt740_006.CapSociale_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_006.CapSociale_c2Column), Value, Me.dt740_006.CapSociale_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CapSociale_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CapSociale_c2Column), Me.dt740_006.CapSociale_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property always passes False to GetFieldlong. Its getter therefore returns the
        ''' stored sign, and its setter writes the value unchanged.
        ''' </summary>
        Public Property CapSociale_c3() As Long
            Get
                ' A caller that copies or totals the CapSociale columns must include CapSociale_c3
                ' explicitly. No property here combines it with CapSociale_c1 or CapSociale_c2.
                Return Me.GetFieldlong(Me(Me.dt740_006.CapSociale_c3Column), Me.dt740_006.CapSociale_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No bolNegative overload of CapSociale_c3 is declared beside it. A caller that
                ' needs the flag behaviour for this column has no accessor for it in this part of
                ' the row.
                Me.SetField(Me(Me.dt740_006.CapSociale_c3Column), Value, Me.dt740_006.CapSociale_c3Column.ColumnName)
            End Set
        End Property

    End Class

End Class
