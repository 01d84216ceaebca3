Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
#If Not Bridator_Dbms = "Oracle" Then

#End If
'''<summary>
'''Represents a strongly typed in-memory cache for the dsTraIMP_Dichiarazione.
'''</summary>
Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_088Row
        Inherits DataRowBase


        ''' <summary>
        ''' The three checklist answers for this part are separate String columns. No setter
        ''' here clears the other two, so a row can hold Yes, No and UnNec at the same time.
        ''' Keeping only one of them set is up to the caller.
        ''' </summary>
        Public Property ChkLst_PartYes() As String
            Get
                ' Me(column) reads the current value through the DataRow indexer, which throws
                ' for a row that has been deleted. The column name is passed to the base
                ' helper along with the value.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.ChkLst_PartYesColumn), Me.dtIMP_088.ChkLst_PartYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value is read first and passed to SetField with the new
                ' value. So the setter also reads the row, and it fails the same way on a
                ' deleted row.
                MyBase.SetField(Me(Me.dtIMP_088.ChkLst_PartYesColumn), value, Me.dtIMP_088.ChkLst_PartYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No is the second answer of the part triple. Reading it alone cannot show whether Yes or
        ''' UnNec is also filled, so code that derives a single answer must read all three.
        ''' </summary>
        Public Property ChkLst_PartNo() As String
            Get
                ' The cell is located by the column object taken from dtIMP_088, not by name. A
                ' renamed ColumnName would change only the name passed beside the value, not which
                ' cell is read.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.ChkLst_PartNoColumn), Me.dtIMP_088.ChkLst_PartNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value is forwarded without trimming or checking. Any handling of Nothing or
                ' empty text is left to SetField.
                MyBase.SetField(Me(Me.dtIMP_088.ChkLst_PartNoColumn), value, Me.dtIMP_088.ChkLst_PartNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' UnNec is the third and last column of the part triple. Its getter and setter touch only
        ''' this column.
        ''' </summary>
        Public Property ChkLst_PartUnNec() As String
            Get
                ' The three part getters differ only in the column they pass. The lookup and the
                ' base call are the same.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.ChkLst_PartUnNecColumn), Me.dtIMP_088.ChkLst_PartUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Storing a marker here does not change what ChkLst_PartYes or ChkLst_PartNo
                ' return afterwards.
                MyBase.SetField(Me(Me.dtIMP_088.ChkLst_PartUnNecColumn), value, Me.dtIMP_088.ChkLst_PartUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Message states are Short, so only -32768 to 32767 fit. Assigning 40000 held in an
        ''' Integer raises an OverflowException during the conversion, before SetField runs.
        ''' </summary>
        Public Property StatoMessaggiRedd() As Short
            Get
                ' GetFieldShort already yields a Short, so the getter returns it with no further
                ' conversion of its own.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiReddColumn), Me.dtIMP_088.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value is already a Short by the time it gets here. Any range failure has
                ' happened at the caller's assignment, and SetField sees only in-range values.
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiReddColumn), value, Me.dtIMP_088.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the same three-way checklist as the part answers above. Nothing checks the
        ''' three columns against each other.
        ''' </summary>
        Public Property ChkLst_BilChiusYes() As String
            Get
                ' This is the Yes answer for the closing balance, read the same way as the part
                ' answers. The two triples use separate columns, so setting one never affects the
                ' other.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.ChkLst_BilChiusYesColumn), Me.dtIMP_088.ChkLst_BilChiusYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing Yes here leaves ChkLst_BilChiusNo and ChkLst_BilChiusUnNec as they were.
                MyBase.SetField(Me(Me.dtIMP_088.ChkLst_BilChiusYesColumn), value, Me.dtIMP_088.ChkLst_BilChiusYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_BilChiusNo() As String
            Get
                ' The No answer comes from its own column, so a reader sees each closing-balance
                ' answer independently.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.ChkLst_BilChiusNoColumn), Me.dtIMP_088.ChkLst_BilChiusNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like the other checklist setters, this accepts any text. The marker a reader
                ' should look for is whatever the writing code chose to store.
                MyBase.SetField(Me(Me.dtIMP_088.ChkLst_BilChiusNoColumn), value, Me.dtIMP_088.ChkLst_BilChiusNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_BilChiusUnNec() As String
            Get
                ' UnNec for the closing balance mirrors ChkLst_PartUnNec and shares its lookup
                ' pattern.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.ChkLst_BilChiusUnNecColumn), Me.dtIMP_088.ChkLst_BilChiusUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Marking the closing balance as not needed through this setter leaves any earlier
                ' Yes or No in its own column.
                MyBase.SetField(Me(Me.dtIMP_088.ChkLst_BilChiusUnNecColumn), value, Me.dtIMP_088.ChkLst_BilChiusUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The closing-balance date and time are two separate String columns, not one DateTime.
        ''' The property type accepts any text, and comparing or sorting these values is
        ''' textual. Writing one without the other leaves the pair out of step.
        ''' </summary>
        Public Property Var_DataBilChius() As String
            Get
                ' The date comes back as the stored text with no parsing. Turning it into a
                ' DateTime, and deciding its format, is left to the caller.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.Var_DataBilChiusColumn), Me.dtIMP_088.Var_DataBilChiusColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This setter checks no date format, so text of any shape reaches SetField.
                MyBase.SetField(Me(Me.dtIMP_088.Var_DataBilChiusColumn), value, Me.dtIMP_088.Var_DataBilChiusColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraBilChius() As String
            Get
                ' The time is read on its own. Pairing it with Var_DataBilChius is done by
                ' whatever code reads both.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.Var_OraBilChiusColumn), Me.dtIMP_088.Var_OraBilChiusColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like the date, the time is stored as text with no format check in this setter.
                MyBase.SetField(Me(Me.dtIMP_088.Var_OraBilChiusColumn), value, Me.dtIMP_088.Var_OraBilChiusColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The correction stamp is split the same way across DatImpCorr, OraImpCorr and
        ''' SiglaOpImpCorr. Each has its own setter and nothing ties them together, so a partial
        ''' update leaves a mixed stamp.
        ''' </summary>
        Public Property DatImpCorr() As String
            Get
                ' No parsing happens in this getter, so the correction date comes back as
                ' GetFieldString returns it, malformed or not.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.DatImpCorrColumn), Me.dtIMP_088.DatImpCorrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' To record a correction, assign this together with OraImpCorr and SiglaOpImpCorr.
                ' Each assignment writes only its own column.
                MyBase.SetField(Me(Me.dtIMP_088.DatImpCorrColumn), value, Me.dtIMP_088.DatImpCorrColumn.ColumnName)
            End Set
        End Property

        Public Property OraImpCorr() As String
            Get
                ' The correction time is read as text, independently of DatImpCorr.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.OraImpCorrColumn), Me.dtIMP_088.OraImpCorrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting only the time after a new date keeps the earlier time in this column
                ' until it is assigned again.
                MyBase.SetField(Me(Me.dtIMP_088.OraImpCorrColumn), value, Me.dtIMP_088.OraImpCorrColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOpImpCorr() As String
            Get
                ' SiglaOpImpCorr is read as plain text, with no link to the date and time columns.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.SiglaOpImpCorrColumn), Me.dtIMP_088.SiglaOpImpCorrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' No length or content check runs before SetField, so any string given here is
                ' passed on.
                MyBase.SetField(Me(Me.dtIMP_088.SiglaOpImpCorrColumn), value, Me.dtIMP_088.SiglaOpImpCorrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each C_OldQua property maps to its own String column. Setting one leaves the others
        ''' unchanged.
        ''' </summary>
        Public Property C_OldQuaTR() As String
            Get
                ' This is the first of eight C_OldQua properties. All eight share the same read
                ' and write path and differ only in the column.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.C_OldQuaTRColumn), Me.dtIMP_088.C_OldQuaTRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing TR stores the text in its own column only. Reading the other C_OldQua
                ' properties afterwards returns their earlier values.
                MyBase.SetField(Me(Me.dtIMP_088.C_OldQuaTRColumn), value, Me.dtIMP_088.C_OldQuaTRColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQuaRK() As String
            Get
                ' RK uses the same lookup as TR against its own column.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRKColumn), Me.dtIMP_088.C_OldQuaRKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' An RK assignment never touches TR or the later C_OldQua columns.
                MyBase.SetField(Me(Me.dtIMP_088.C_OldQuaRKColumn), value, Me.dtIMP_088.C_OldQuaRKColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQuaRU() As String
            Get
                ' RU is read independently of the other C_OldQua values.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRUColumn), Me.dtIMP_088.C_OldQuaRUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIMP_088.C_OldQuaRUColumn), value, Me.dtIMP_088.C_OldQuaRUColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQuaCE() As String
            Get
                ' CE follows the same pattern, with its own column from dtIMP_088.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.C_OldQuaCEColumn), Me.dtIMP_088.C_OldQuaCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIMP_088.C_OldQuaCEColumn), value, Me.dtIMP_088.C_OldQuaCEColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQuaRH() As String
            Get
                ' RH is read on its own, with no relation to RL or RT.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRHColumn), Me.dtIMP_088.C_OldQuaRHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIMP_088.C_OldQuaRHColumn), value, Me.dtIMP_088.C_OldQuaRHColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQuaRL() As String
            Get
                ' RL reads its own column. Reading it does not depend on any other field in the
                ' row.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRLColumn), Me.dtIMP_088.C_OldQuaRLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIMP_088.C_OldQuaRLColumn), value, Me.dtIMP_088.C_OldQuaRLColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQuaRT() As String
            Get
                ' RT follows the same pair pattern as the C_OldQua properties before it.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRTColumn), Me.dtIMP_088.C_OldQuaRTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIMP_088.C_OldQuaRTColumn), value, Me.dtIMP_088.C_OldQuaRTColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQuaRJ() As String
            Get
                ' RJ is the last of the eight C_OldQua properties.
                Return MyBase.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRJColumn), Me.dtIMP_088.C_OldQuaRJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Adding another C_OldQua value means a new column in dtIMP_088 and a property
                ' written in this same getter and setter form.
                MyBase.SetField(Me(Me.dtIMP_088.C_OldQuaRJColumn), value, Me.dtIMP_088.C_OldQuaRJColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Short range noted for StatoMessaggiRedd applies to every StatoMessaggi property
        ''' in this class. Each one writes only its own column.
        ''' </summary>
        Public Property StatoMessaggiIMP() As Short
            Get
                ' StatoMessaggiIMP is one of fifteen Short status properties in this class,
                ' counting StatoMessaggiRedd. None is derived from the others.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiIMPColumn), Me.dtIMP_088.StatoMessaggiIMPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Writing this status does not update StatoMessaggiRedd or any other status
                ' column. An overall state has to be worked out by reading each one.
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiIMPColumn), value, Me.dtIMP_088.StatoMessaggiIMPColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiANA() As Short
            Get
                ' ANA uses GetFieldShort like the other statuses, so it returns a Short with no
                ' extra conversion.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiANAColumn), Me.dtIMP_088.StatoMessaggiANAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiANAColumn), value, Me.dtIMP_088.StatoMessaggiANAColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiTER() As Short
            Get
                ' TER is read from its own column, and its value has no bearing on the
                ' neighbouring statuses.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiTERColumn), Me.dtIMP_088.StatoMessaggiTERColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiTERColumn), value, Me.dtIMP_088.StatoMessaggiTERColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiFAB() As Short
            Get
                ' FAB follows the same Short read path.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiFABColumn), Me.dtIMP_088.StatoMessaggiFABColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiFABColumn), value, Me.dtIMP_088.StatoMessaggiFABColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiFG() As Short
            Get
                ' FG is read independently. A caller combining statuses must fetch it separately.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiFGColumn), Me.dtIMP_088.StatoMessaggiFGColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiFGColumn), value, Me.dtIMP_088.StatoMessaggiFGColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiPLU() As Short
            Get
                ' PLU reads its own column through the shared Short helper.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiPLUColumn), Me.dtIMP_088.StatoMessaggiPLUColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiPLUColumn), value, Me.dtIMP_088.StatoMessaggiPLUColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiSOP() As Short
            Get
                ' SOP follows the same pattern as the statuses above.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiSOPColumn), Me.dtIMP_088.StatoMessaggiSOPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiSOPColumn), value, Me.dtIMP_088.StatoMessaggiSOPColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiSPE() As Short
            Get
                ' SPE, SPP and SPS are three separate columns despite their similar names.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiSPEColumn), Me.dtIMP_088.StatoMessaggiSPEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiSPEColumn), value, Me.dtIMP_088.StatoMessaggiSPEColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiSPP() As Short
            Get
                ' SPP is read on its own, not through SPE or SPS.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiSPPColumn), Me.dtIMP_088.StatoMessaggiSPPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiSPPColumn), value, Me.dtIMP_088.StatoMessaggiSPPColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiSPS() As Short
            Get
                ' SPS reads its own column.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiSPSColumn), Me.dtIMP_088.StatoMessaggiSPSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiSPSColumn), value, Me.dtIMP_088.StatoMessaggiSPSColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiMAN() As Short
            Get
                ' MAN follows the same Short read path.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiMANColumn), Me.dtIMP_088.StatoMessaggiMANColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiMANColumn), value, Me.dtIMP_088.StatoMessaggiMANColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiCON() As Short
            Get
                ' CON reads its own column with no link to the other statuses.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiCONColumn), Me.dtIMP_088.StatoMessaggiCONColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiCONColumn), value, Me.dtIMP_088.StatoMessaggiCONColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiLEA() As Short
            Get
                ' LEA follows the same pattern.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiLEAColumn), Me.dtIMP_088.StatoMessaggiLEAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiLEAColumn), value, Me.dtIMP_088.StatoMessaggiLEAColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiCA() As Short
            Get
                ' CA is the last status property in this class.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiCAColumn), Me.dtIMP_088.StatoMessaggiCAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A new status needs a new Short column in dtIMP_088 and a property in this same
                ' form. Nothing in this class lists the statuses for other code to loop over.
                MyBase.SetField(Me(Me.dtIMP_088.StatoMessaggiCAColumn), value, Me.dtIMP_088.StatoMessaggiCAColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
