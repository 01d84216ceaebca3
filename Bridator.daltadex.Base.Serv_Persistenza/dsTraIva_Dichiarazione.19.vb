Partial Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each property maps to exactly one column and uses that same column object three times:
        ''' for the cell, for the getter or setter call, and for the column name. When adding or
        ''' copying a property, change all three references together, or the getter and setter will
        ''' touch different columns.
        ''' </summary>
        Public Property [AvvTelInt]() As String
            Get
                ' The raw cell value goes through the shared base helper instead of being cast
                ' here, so every text field of this row is read the same way.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.AvvTelIntColumn), dtIVA_088.AvvTelIntColumn.ColumnName)
            End Get
            Set(value As String)
                ' The setter passes the helper the cell's current value along with the new one and
                ' the column name, so the current cell is read before it is written.
                MyBase.SetField(MyBase.Item(dtIVA_088.AvvTelIntColumn), value, dtIVA_088.AvvTelIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both partial parts of this row class declare Inherits, here with the full name and in
        ''' the other part through Imports. Visual Basic accepts the repetition only when every part
        ''' names the same base class, so changing the base in one part means changing it in all.
        ''' </summary>
        Public Property [RicAvvTel]() As String
            Get
                ' MyBase.GetFieldString calls the base class's version directly, skipping any
                ' override this row class might declare. The Me-qualified calls in the other part
                ' would reach such an override.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.RicAvvTelColumn), dtIVA_088.RicAvvTelColumn.ColumnName)
            End Get
            Set(value As String)
                ' The setter parameter is declared explicitly. Its type must be String, the
                ' property type, so this form behaves the same as a Set that uses the implicit
                ' value parameter.
                MyBase.SetField(MyBase.Item(dtIVA_088.RicAvvTelColumn), value, dtIVA_088.RicAvvTelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The blackout data is kept as plain text like the other fields, and this row does not
        ''' parse or validate it.
        ''' </summary>
        Public Property [BlackOut]() As String
            Get
                ' dtIVA_088 is used here without Me and resolves to the same member of this row
                ' class. The unqualified and Me-qualified forms therefore read the same table
                ' columns.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.BlackOutColumn), dtIVA_088.BlackOutColumn.ColumnName)
            End Get
            Set(value As String)
                ' MyBase.Item reads the cell through the indexer as the base class exposes it. If
                ' this row class declared its own Item, these accessors would still bypass it.
                MyBase.SetField(MyBase.Item(dtIVA_088.BlackOutColumn), value, dtIVA_088.BlackOutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property name and its column share the same text, but the only link between them is
        ''' the column reference written in the accessors. Renaming the property does not rename the
        ''' column, and the reverse is also true.
        ''' </summary>
        Public Property [AvvAltTelInt]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.AvvAltTelIntColumn), dtIVA_088.AvvAltTelIntColumn.ColumnName)
            End Get
            Set(value As String)
                ' As with reading, MyBase.SetField is bound to the base class implementation, so
                ' an override of SetField in this row class would not run for these properties.
                MyBase.SetField(MyBase.Item(dtIVA_088.AvvAltTelIntColumn), value, dtIVA_088.AvvAltTelIntColumn.ColumnName)
            End Set
        End Property

        Public Property [RicAltAvvTel]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.RicAltAvvTelColumn), dtIVA_088.RicAltAvvTelColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.RicAltAvvTelColumn), value, dtIVA_088.RicAltAvvTelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each checklist document keeps its answers in separate columns: Yes, No and UnNec.
        ''' Setting one of them never clears the others, so the row itself allows more than one
        ''' answer per document at the same time. Any rule that only one answer holds must be kept
        ''' by the callers.
        ''' </summary>
        Public Property [ChkLst_LettYes]() As String
            Get
                ' Each answer column is read on its own. Finding which answer is set takes three
                ' reads, one per property of the trio, and nothing here combines them.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_LettYesColumn), dtIVA_088.ChkLst_LettYesColumn.ColumnName)
            End Get
            Set(value As String)
                ' For example, setting ChkLst_LettYes and then ChkLst_LettNo leaves both columns
                ' holding their new values. To replace an answer, a caller also has to overwrite
                ' the earlier column.
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_LettYesColumn), value, dtIVA_088.ChkLst_LettYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_LettNo]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_LettNoColumn), dtIVA_088.ChkLst_LettNoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_LettNoColumn), value, dtIVA_088.ChkLst_LettNoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_LettUnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_LettUnNecColumn), dtIVA_088.ChkLst_LettUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_LettUnNecColumn), value, dtIVA_088.ChkLst_LettUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_DocYes]() As String
            Get
                ' If a copied property kept a column from another trio, such as
                ' ChkLst_LettYesColumn inside ChkLst_DocYes, both properties would share one cell,
                ' and writing one would change the other.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_DocYesColumn), dtIVA_088.ChkLst_DocYesColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_DocYesColumn), value, dtIVA_088.ChkLst_DocYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_DocNo]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_DocNoColumn), dtIVA_088.ChkLst_DocNoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_DocNoColumn), value, dtIVA_088.ChkLst_DocNoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_DocUnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_DocUnNecColumn), dtIVA_088.ChkLst_DocUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                ' If SetField throws, the exception reaches the caller straight from this setter,
                ' because the property has no Try block.
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_DocUnNecColumn), value, dtIVA_088.ChkLst_DocUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_ConvYes]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_ConvYesColumn), dtIVA_088.ChkLst_ConvYesColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_ConvYesColumn), value, dtIVA_088.ChkLst_ConvYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_ConvNo]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_ConvNoColumn), dtIVA_088.ChkLst_ConvNoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_ConvNoColumn), value, dtIVA_088.ChkLst_ConvNoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_ConvUnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_ConvUnNecColumn), dtIVA_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_ConvUnNecColumn), value, dtIVA_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_AnagYes]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_AnagYesColumn), dtIVA_088.ChkLst_AnagYesColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_AnagYesColumn), value, dtIVA_088.ChkLst_AnagYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Clearing an answer means assigning to its property, one column at a time. This class has
        ''' no member that resets a whole trio at once.
        ''' </summary>
        Public Property [ChkLst_AnagNo]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_AnagNoColumn), dtIVA_088.ChkLst_AnagNoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_AnagNoColumn), value, dtIVA_088.ChkLst_AnagNoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_AnagUnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_AnagUnNecColumn), dtIVA_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_AnagUnNecColumn), value, dtIVA_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_RappYes]() As String
            Get
                ' The indexer reads the row's default version. Between BeginEdit and EndEdit this
                ' getter therefore returns the proposed value, not the last committed one.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_RappYesColumn), dtIVA_088.ChkLst_RappYesColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_RappYesColumn), value, dtIVA_088.ChkLst_RappYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_RappNo]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_RappNoColumn), dtIVA_088.ChkLst_RappNoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_RappNoColumn), value, dtIVA_088.ChkLst_RappNoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_RappUnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_RappUnNecColumn), dtIVA_088.ChkLst_RappUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_RappUnNecColumn), value, dtIVA_088.ChkLst_RappUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraDaF24Yes]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraDaF24YesColumn), dtIVA_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraDaF24YesColumn), value, dtIVA_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraDaF24No]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraDaF24NoColumn), dtIVA_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraDaF24NoColumn), value, dtIVA_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraDaF24UnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraDaF24UnNecColumn), dtIVA_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraDaF24UnNecColumn), value, dtIVA_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraContYes]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraContYesColumn), dtIVA_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraContYesColumn), value, dtIVA_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraContNo]() As String
            Get
                ' Like any DataRow access, concurrent writes to this row from several threads need
                ' locking outside this class.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraContNoColumn), dtIVA_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraContNoColumn), value, dtIVA_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraContUnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraContUnNecColumn), dtIVA_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraContUnNecColumn), value, dtIVA_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraAntiYes]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraAntiYesColumn), dtIVA_088.ChkLst_TraAntiYesColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraAntiYesColumn), value, dtIVA_088.ChkLst_TraAntiYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraAntiNo]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraAntiNoColumn), dtIVA_088.ChkLst_TraAntiNoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraAntiNoColumn), value, dtIVA_088.ChkLst_TraAntiNoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_TraAntiUnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_TraAntiUnNecColumn), dtIVA_088.ChkLst_TraAntiUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_TraAntiUnNecColumn), value, dtIVA_088.ChkLst_TraAntiUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_CompVOYes]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_CompVOYesColumn), dtIVA_088.ChkLst_CompVOYesColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_CompVOYesColumn), value, dtIVA_088.ChkLst_CompVOYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_CompVONo]() As String
            Get
                ' Code that reads these cells directly through the row indexer, for example
                ' row(dtIVA_088.ChkLst_CompVONoColumn), gets the raw Object and skips the
                ' GetFieldString conversion used here.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_CompVONoColumn), dtIVA_088.ChkLst_CompVONoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_CompVONoColumn), value, dtIVA_088.ChkLst_CompVONoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_CompVOUnNec]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_CompVOUnNecColumn), dtIVA_088.ChkLst_CompVOUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_CompVOUnNecColumn), value, dtIVA_088.ChkLst_CompVOUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_ISAYes]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_ISAYesColumn), dtIVA_088.ChkLst_ISAYesColumn.ColumnName)
            End Get
            Set(value As String)
                ' A string of any length is passed on as given, because this property does not
                ' trim or shorten it.
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_ISAYesColumn), value, dtIVA_088.ChkLst_ISAYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_ISANo]() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_088.ChkLst_ISANoColumn), dtIVA_088.ChkLst_ISANoColumn.ColumnName)
            End Get
            Set(value As String)
                ' Each setter here reads the old cell once and then calls SetField once. Setting
                ' all three answers of a trio therefore costs three reads and three SetField
                ' calls.
                MyBase.SetField(MyBase.Item(dtIVA_088.ChkLst_ISANoColumn), value, dtIVA_088.ChkLst_ISANoColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
