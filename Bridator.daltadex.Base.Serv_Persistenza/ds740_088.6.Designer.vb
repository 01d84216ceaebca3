Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property OraVarImpCaFiColumn() As DataColumn
            Get
                Return Me.dcOraVarImpCaFi
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiUnNec
            End Get
        End Property

        Public ReadOnly Property ImpCasFiscEseguitoColumn() As DataColumn
            Get
                Return Me.dcImpCasFiscEseguito
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiINTCORRColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiINTCORR
            End Get
        End Property

        Public ReadOnly Property CompIntCorrColumn() As DataColumn
            Get
                Return Me.dcCompIntCorr
            End Get
        End Property

        Public ReadOnly Property RichIntCorrColumn() As DataColumn
            Get
                Return Me.dcRichIntCorr
            End Get
        End Property

        Public ReadOnly Property ConsideraVersatoColumn() As DataColumn
            Get
                Return Me.dcConsideraVersato
            End Get
        End Property

        Public ReadOnly Property DatVarAccRidPrevColumn() As DataColumn
            Get
                Return Me.dcDatVarAccRidPrev
            End Get
        End Property

        Public ReadOnly Property OraVarAccRidPrevColumn() As DataColumn
            Get
                Return Me.dcOraVarAccRidPrev
            End Get
        End Property

        Public ReadOnly Property NumS_RighiS490Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS490
            End Get
        End Property

        Public ReadOnly Property PresVistoSuperBonusColumn() As DataColumn
            Get
                Return Me.dcPresVistoSuperBonus
            End Get
        End Property

        Public ReadOnly Property FlagEsoneroVistoConfColumn() As DataColumn
            Get
                Return Me.dcFlagEsoneroVistoConf
            End Get
        End Property

        Public ReadOnly Property EsoneroVistoConfColumn() As DataColumn
            Get
                Return Me.dcEsoneroVistoConf
            End Get
        End Property

        Public ReadOnly Property NumS_RighiPatentBoxColumn() As DataColumn
            Get
                Return Me.dcNumS_RighiPatentBox
            End Get
        End Property

        Public ReadOnly Property NumS_RighiS147Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS147
            End Get
        End Property

        Public ReadOnly Property DataAccColumn() As DataColumn
            Get
                Return Me.dcDataAcc
            End Get
        End Property

        Public ReadOnly Property DatVarImpPDSColumn() As DataColumn
            Get
                Return Me.dcDatVarImpPDS
            End Get
        End Property

        Public ReadOnly Property OraVarImpPDSColumn() As DataColumn
            Get
                Return Me.dcOraVarImpPDS
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpPDSYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpPDSYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpPDSNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpPDSNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpPDSUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpPDSUnNec
            End Get
        End Property

        Public ReadOnly Property ImpPDSEseguitoColumn() As DataColumn
            Get
                Return Me.dcImpPDSEseguito
            End Get
        End Property

        Public ReadOnly Property NumS_RighiS37c20Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS37c20
            End Get
        End Property

        Public ReadOnly Property StatoArchModReddColumn() As DataColumn
            Get
                Return Me.dcStatoArchModRedd
            End Get
        End Property

        Public ReadOnly Property StatoArchImpReddColumn() As DataColumn
            Get
                Return Me.dcStatoArchImpRedd
            End Get
        End Property

        Public ReadOnly Property StatoArchProspColumn() As DataColumn
            Get
                Return Me.dcStatoArchProsp
            End Get
        End Property

        Public ReadOnly Property DatVarArchColumn() As DataColumn
            Get
                Return Me.dcDatVarArch
            End Get
        End Property

        Public ReadOnly Property OraVarArchColumn() As DataColumn
            Get
                Return Me.dcOraVarArch
            End Get
        End Property

        Public ReadOnly Property SiglaOpArchColumn() As DataColumn
            Get
                Return Me.dcSiglaOpArch
            End Get
        End Property

        Public ReadOnly Property PubblicaColumn() As DataColumn
            Get
                Return Me.dcPubblica
            End Get
        End Property

        Public ReadOnly Property NotificaColumn() As DataColumn
            Get
                Return Me.dcNotifica
            End Get
        End Property

        Public ReadOnly Property NumS_F_ZESColumn() As DataColumn
            Get
                Return Me.dcNumS_F_ZES
            End Get
        End Property

        Public ReadOnly Property NumS_G_ZESColumn() As DataColumn
            Get
                Return Me.dcNumS_G_ZES
            End Get
        End Property

        Public ReadOnly Property StatoArch258Column() As DataColumn
            Get
                Return Me.dcStatoArch258
            End Get
        End Property

        Public ReadOnly Property StatoArchImp258Column() As DataColumn
            Get
                Return Me.dcStatoArchImp258
            End Get
        End Property

        Public ReadOnly Property DichTrasf730Column() As DataColumn
            Get
                Return Me.dcDichTrasf730
            End Get
        End Property

        Public ReadOnly Property NumIns_RC16Column() As DataColumn
            Get
                Return Me.dcNumIns_RC16
            End Get
        End Property

        Public ReadOnly Property NumS_RighiS494Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS494
            End Get
        End Property

        Public ReadOnly Property NumIns_RR_sezIIIColumn() As DataColumn
            Get
                Return Me.dcNumIns_RR_sezIII
            End Get
        End Property

        Public ReadOnly Property NumTSezIXColumn() As DataColumn
            Get
                Return Me.dcNumTSezIX
            End Get
        End Property

        Public ReadOnly Property IndiceISAColumn() As DataColumn
            Get
                Return Me.dcIndiceISA
            End Get
        End Property

        Public ReadOnly Property MediaIndISAColumn() As DataColumn
            Get
                Return Me.dcMediaIndISA
            End Get
        End Property

        Public ReadOnly Property NumIns_RC17Column() As DataColumn
            Get
                Return Me.dcNumIns_RC17
            End Get
        End Property

        Public ReadOnly Property LasDelegaColumn() As DataColumn
            Get
                Return Me.dcLasDelega
            End Get
        End Property

        Public ReadOnly Property LasRifiutoColumn() As DataColumn
            Get
                Return Me.dcLasRifiuto
            End Get
        End Property

        Public ReadOnly Property LasDelegaSuccColumn() As DataColumn
            Get
                Return Me.dcLasDelegaSucc
            End Get
        End Property

        Public ReadOnly Property LasRifiutoSuccColumn() As DataColumn
            Get
                Return Me.dcLasRifiutoSucc
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_088Row
            Get
                Return CType(Me.Rows(index), _740_088Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_088DataTable = CType(MyBase.Clone, _740_088DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_088Row() As _740_088Row
            Return CType(Me.NewRow, _740_088Row)
        End Function

        Public Sub Remove_740_088Row(ByVal row As _740_088Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_088Row(ByVal row As _740_088Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_088Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_088Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_088Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_088Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_088 = CType(Me.Table, _740_088DataTable)

        End Sub

        Private dt740_088 As _740_088DataTable

        Public Property FLAG As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.FLAGColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.FLAGColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.FLAGColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property DatVar As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.DatVarColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.DatVarColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.DatVarColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property OraVar As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.OraVarColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.OraVarColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.OraVarColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property FlagEdit As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.FlagEditColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.FlagEditColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.FlagEditColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property ChiavePadre As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.ChiavePadreColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.ChiavePadreColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.ChiavePadreColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property ChiaveCustom As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.ChiaveCustomColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.ChiaveCustomColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.ChiaveCustomColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property PronSta As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.PronStaColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.PronStaColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.PronStaColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.PronStaColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Forzatura As Int16
            Set(ByVal Value As Int16)
                Select Case value.ToString
                    Case "0","1"
                    Case Else
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Forzatura della tabella 740_088", value.ToString))
                        Exit Property
                End Select

                Dim c1 = dt740_088.ForzaturaColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.ForzaturaColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.ForzaturaColumn


                Dim c2 = Me(c1)
                Dim res As Int16 = Me.GetFieldShort(c2, dt740_088.ForzaturaColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property PronScar As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.PronScarColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.PronScarColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.PronScarColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.PronScarColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property GiaScar As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.GiaScarColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.GiaScarColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.GiaScarColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.GiaScarColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property DatVarOmn As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.DatVarOmnColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.DatVarOmnColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.DatVarOmnColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.DatVarOmnColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property OraVarOmn As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.OraVarOmnColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.OraVarOmnColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.OraVarOmnColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.OraVarOmnColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property CompIva As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.CompIvaColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.CompIvaColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.CompIvaColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.CompIvaColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property CompVO As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.CompVOColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.CompVOColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.CompVOColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.CompVOColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property CalcISA As Int16
            Set(ByVal Value As Int16)
                Dim c1 = dt740_088.CalcISAColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.CalcISAColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.CalcISAColumn


                Dim c2 = Me(c1)
                Dim res As Int16 = Me.GetFieldShort(c2, dt740_088.CalcISAColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property ISA As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.ISAColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.ISAColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.ISAColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.ISAColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property DaCalcolare As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.DaCalcolareColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.DaCalcolareColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.DaCalcolareColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.DaCalcolareColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property SituazPart As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.SituazPartColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.SituazPartColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.SituazPartColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.SituazPartColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property


        Public Property Var_Data As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_DataColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_DataColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_DataColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_DataColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Var_Ora As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_OraColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_OraColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_OraColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_OraColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Var_SiglaOp As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_SiglaOpColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_SiglaOpColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_SiglaOpColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_SiglaOpColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Var_DataPre As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_DataPreColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_DataPreColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_DataPreColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_DataPreColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Var_OraPre As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_OraPreColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_OraPreColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_OraPreColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_OraPreColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Var_SiglaOpPre As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_SiglaOpPreColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_SiglaOpPreColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_SiglaOpPreColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_SiglaOpPreColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Var_Data_Studi As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_Data_StudiColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_Data_StudiColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_Data_StudiColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_Data_StudiColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Var_Ora_Studi As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_Ora_StudiColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_Ora_StudiColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_Ora_StudiColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_Ora_StudiColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

        Public Property Var_SiglaOp_Studi As String
            Set(ByVal Value As String)
                Dim c1 = dt740_088.Var_SiglaOp_StudiColumn

                Dim c2 = Me(c1)
                Me.SetField(c2, Value, dt740_088.Var_SiglaOp_StudiColumn.ColumnName)
                Me(c1) = c2
            End Set
            Get
                Dim c1 = dt740_088.Var_SiglaOp_StudiColumn


                Dim c2 = Me(c1)
                Dim res As String = Me.GetFieldString(c2, dt740_088.Var_SiglaOp_StudiColumn.ColumnName)
                If Not Object.Equals(Me(c1), c2) Then Me(c1) = c2
                Return res

            End Get
        End Property

    End Class


End Class
