Namespace MAN_DREPDataSetTableAdapters
    
    Partial Public Class dbo_MasterQueryTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal NIIN As String,  _
                    ByVal StockClass As String,  _
                    ByVal Master_NSN As String,  _
                    ByVal Noun As String,  _
                    ByVal IMS As String,  _
                    ByVal PMS As String,  _
                    ByVal MMAC As String,  _
                    ByVal SOR As String,  _
                    ByVal Shop As String,  _
                    ByVal WSPITSorEXPRESS As String,  _
                    ByVal WW_Serviceable As Global.System.Nullable(Of Integer),  _
                    ByVal Serviceable_Intransit As Global.System.Nullable(Of Integer),  _
                    ByVal RO As Global.System.Nullable(Of Integer),  _
                    ByVal PlusorMinusRO As Global.System.Nullable(Of Integer),  _
                    ByVal QuarterlyDemandRate As Global.System.Nullable(Of Double),  _
                    ByVal FirstQuarterPastRepair As Global.System.Nullable(Of Integer),  _
                    ByVal SecondQuarterPastRepair As Global.System.Nullable(Of Integer),  _
                    ByVal ThirdQuarterPastRepair As Global.System.Nullable(Of Integer),  _
                    ByVal PlusOrMinusDemand As Global.System.Nullable(Of Integer),  _
                    ByVal ProjectedthisQuarter As Global.System.Nullable(Of Integer),  _
                    ByVal ProducedthisQuarter As Global.System.Nullable(Of Integer),  _
                    ByVal On_Work_Order As Global.System.Nullable(Of Integer),  _
                    ByVal BackordersMICAP As Global.System.Nullable(Of Integer),  _
                    ByVal MICAP_JCS_Flag As Global.System.Nullable(Of Double),  _
                    ByVal BackordersYBQ As Global.System.Nullable(Of Integer),  _
                    ByVal BackordersPriority As Global.System.Nullable(Of Integer),  _
                    ByVal BackordersRoutine As Global.System.Nullable(Of Integer),  _
                    ByVal BackordersFMS As Global.System.Nullable(Of Integer),  _
                    ByVal BackordersTotal As Global.System.Nullable(Of Integer),  _
                    ByVal ShopFlowDays As Global.System.Nullable(Of Integer),  _
                    ByVal ShopFlowDaysSRC As String,  _
                    ByVal CompMonthNYear As String,  _
                    ByVal p1 As Global.System.Nullable(Of Double),  _
                    ByVal p4 As String,  _
                    ByVal p7 As Global.System.Nullable(Of Integer),  _
                    ByVal p10 As String,  _
                    ByVal p13 As Global.System.Nullable(Of Integer),  _
                    ByVal p16 As String,  _
                    ByVal p19 As Global.System.Nullable(Of Double),  _
                    ByVal p22 As Global.System.Nullable(Of Double),  _
                    ByVal p25 As Global.System.Nullable(Of Double),  _
                    ByVal p28 As Global.System.Nullable(Of Double),  _
                    ByVal p31 As Global.System.Nullable(Of Double),  _
                    ByVal p34 As Global.System.Nullable(Of Double),  _
                    ByVal p37 As Global.System.Nullable(Of Double),  _
                    ByVal p40 As Global.System.Nullable(Of Double),  _
                    ByVal DLM_PROG_8 As Global.System.Nullable(Of Double),  _
                    ByVal DLM_PROG_4 As Global.System.Nullable(Of Double),  _
                    ByVal BaseRepGen_4cast As Global.System.Nullable(Of Double),  _
                    ByVal NRTS_4cast As Global.System.Nullable(Of Double),  _
                    ByVal RTS_4cast As Global.System.Nullable(Of Double),  _
                    ByVal DepRepGen_4cast As Global.System.Nullable(Of Double),  _
                    ByVal OIM_4cast As Global.System.Nullable(Of Double),  _
                    ByVal DLM_4cast As Global.System.Nullable(Of Double),  _
                    ByVal MISTR_4cast As Global.System.Nullable(Of Double),  _
                    ByVal PDM_4cast As Global.System.Nullable(Of Double),  _
                    ByVal EOH_4cast As Global.System.Nullable(Of Double),  _
                    ByVal AVG_MTBD_8 As Global.System.Nullable(Of Double),  _
                    ByVal AVG_MTBD_4 As Global.System.Nullable(Of Double),  _
                    ByVal p43 As Global.System.Nullable(Of Integer),  _
                    ByVal p46 As Global.System.Nullable(Of Integer),  _
                    ByVal p49 As Global.System.Nullable(Of Integer),  _
                    ByVal p52 As Global.System.Nullable(Of Integer),  _
                    ByVal p55 As Global.System.Nullable(Of Integer),  _
                    ByVal p58 As Global.System.Nullable(Of Integer),  _
                    ByVal p61 As Global.System.Nullable(Of Double),  _
                    ByVal p64 As Global.System.Nullable(Of Double),  _
                    ByVal p67 As String,  _
                    ByVal p70 As Global.System.Nullable(Of Integer),  _
                    ByVal p73 As Global.System.Nullable(Of Integer),  _
                    ByVal p76 As Global.System.Nullable(Of Integer),  _
                    ByVal p79 As Global.System.Nullable(Of Integer),  _
                    ByVal DOTM As Global.System.Nullable(Of Integer),  _
                    ByVal p82 As Global.System.Nullable(Of Integer),  _
                    ByVal p85 As Global.System.Nullable(Of Integer),  _
                    ByVal p88 As Global.System.Nullable(Of Integer),  _
                    ByVal p91 As Global.System.Nullable(Of Integer),  _
                    ByVal p94 As Global.System.Nullable(Of Integer),  _
                    ByVal p97 As Global.System.Nullable(Of Integer),  _
                    ByVal p100 As Global.System.Nullable(Of Integer),  _
                    ByVal p103 As Global.System.Nullable(Of Integer),  _
                    ByVal p106 As Global.System.Nullable(Of Integer),  _
                    ByVal p109 As Global.System.Nullable(Of Integer),  _
                    ByVal p112 As Global.System.Nullable(Of Integer),  _
                    ByVal p115 As Global.System.Nullable(Of Integer),  _
                    ByVal p118 As Global.System.Nullable(Of Integer),  _
                    ByVal p121 As Global.System.Nullable(Of Integer),  _
                    ByVal p124 As Global.System.Nullable(Of Integer),  _
                    ByVal ES As String,  _
                    ByVal p127 As String,  _
                    ByVal NAME As String,  _
                    ByVal ORG As String,  _
                    ByVal PHONE As String,  _
                    ByVal p130 As Global.System.Nullable(Of Integer),  _
                    ByVal p133 As Global.System.Nullable(Of Integer),  _
                    ByVal p136 As Global.System.Nullable(Of Integer),  _
                    ByVal p139 As Global.System.Nullable(Of Integer),  _
                    ByVal p142 As Global.System.Nullable(Of Integer),  _
                    ByVal p145 As String,  _
                    ByVal p148 As Global.System.Nullable(Of Integer),  _
                    ByVal p151 As Global.System.Nullable(Of Integer),  _
                    ByVal p154 As String,  _
                    ByVal p157 As Global.System.Nullable(Of Integer),  _
                    ByVal QTR1 As String,  _
                    ByVal QTR2 As String,  _
                    ByVal QTR3 As String,  _
                    ByVal QTR4 As String,  _
                    ByVal p160 As Global.System.Nullable(Of Integer),  _
                    ByVal p163 As Global.System.Nullable(Of Integer),  _
                    ByVal p166 As Global.System.Nullable(Of Integer),  _
                    ByVal SOS As String,  _
                    ByVal flags As Global.System.Nullable(Of Byte),  _
                    ByVal HotPjt As String,  _
                    ByVal HP_Total As Global.System.Nullable(Of Integer),  _
                    ByVal NewBOs As Global.System.Nullable(Of Integer),  _
                    ByVal Item_Count As Global.System.Nullable(Of Integer),  _
                    ByVal Carc_Avail As String,  _
                    ByVal Parts_avail As String,  _
                    ByVal Hours_Avail As String,  _
                    ByVal Funds_Avail As String,  _
                    ByVal Sort_Value As Global.System.Nullable(Of Double),  _
                    ByVal Pushed As Global.System.Nullable(Of Integer),  _
                    ByVal AAC As String,  _
                    ByVal ERRC As String,  _
                    ByVal SRC As String,  _
                    ByVal BDGT_CD As String,  _
                    ByVal MISTR_CNDMN_8 As Global.System.Nullable(Of Double),  _
                    ByVal MISTR_CNDMN_4 As Global.System.Nullable(Of Double),  _
                    ByVal DEPOT_CNDMN_8 As Global.System.Nullable(Of Double),  _
                    ByVal DEPOT_CNDMN_4 As Global.System.Nullable(Of Double),  _
                    ByVal SPARE_CUR_QTR As Global.System.Nullable(Of Integer),  _
                    ByVal SPARE_PAST_1_QTR As Global.System.Nullable(Of Integer),  _
                    ByVal SPARE_PAST_2_QTR As Global.System.Nullable(Of Integer),  _
                    ByVal SPARE_PAST_3_QTR As Global.System.Nullable(Of Integer),  _
                    ByVal BackorderCommentStatus As Global.System.Nullable(Of Byte),  _
                    ByVal HAS_MRT As Global.System.Nullable(Of Boolean),  _
                    ByVal BASE_CNDMN_8 As Global.System.Nullable(Of Double),  _
                    ByVal BASE_CNDMN_4 As Global.System.Nullable(Of Double),  _
                    ByVal LAST_PROCUR_DATE As Global.System.Nullable(Of Date),  _
                    ByVal Original_NIIN As String,  _
                    ByVal Original_SSMA_TimeStamp() As Byte) As Integer
            If (NIIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIIN")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(NIIN,String)
            End If
            If (StockClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(StockClass,String)
            End If
            If (Master_NSN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Master_NSN,String)
            End If
            If (Noun Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Noun,String)
            End If
            If (IMS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IMS,String)
            End If
            If (PMS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PMS,String)
            End If
            If (MMAC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MMAC,String)
            End If
            If (SOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SOR,String)
            End If
            If (Shop Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Shop,String)
            End If
            If (WSPITSorEXPRESS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(WSPITSorEXPRESS,String)
            End If
            If (WW_Serviceable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(WW_Serviceable.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Serviceable_Intransit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Serviceable_Intransit.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (RO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(RO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (PlusorMinusRO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PlusorMinusRO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (QuarterlyDemandRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(QuarterlyDemandRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (FirstQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(FirstQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SecondQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SecondQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ThirdQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ThirdQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PlusOrMinusDemand.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PlusOrMinusDemand.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ProjectedthisQuarter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ProjectedthisQuarter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ProducedthisQuarter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ProducedthisQuarter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (On_Work_Order.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(On_Work_Order.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BackordersMICAP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BackordersMICAP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (MICAP_JCS_Flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(MICAP_JCS_Flag.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (BackordersYBQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(BackordersYBQ.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (BackordersPriority.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(BackordersPriority.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (BackordersRoutine.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(BackordersRoutine.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (BackordersFMS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(BackordersFMS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (BackordersTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BackordersTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ShopFlowDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ShopFlowDays.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ShopFlowDaysSRC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ShopFlowDaysSRC,String)
            End If
            If (CompMonthNYear Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CompMonthNYear,String)
            End If
            If (p1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(p1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(p4,String)
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(p7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (p10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(p10,String)
            End If
            If (p13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(p13.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(p16,String)
            End If
            If (p19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(p19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (p22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(p22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (p25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(p25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(p28.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (p31.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(p31.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (p34.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(p34.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (p37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(p37.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (p40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(p40.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DLM_PROG_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DLM_PROG_8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DLM_PROG_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DLM_PROG_4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (BaseRepGen_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(BaseRepGen_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (NRTS_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(NRTS_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (RTS_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(RTS_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DepRepGen_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DepRepGen_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (OIM_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(OIM_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DLM_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(DLM_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (MISTR_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(MISTR_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (PDM_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(PDM_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (EOH_4cast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(EOH_4cast.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (AVG_MTBD_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(AVG_MTBD_8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (AVG_MTBD_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(AVG_MTBD_4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (p43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(p43.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (p46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(p46.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (p49.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(p49.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (p52.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(p52.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (p55.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(p55.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (p58.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(p58.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (p61.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(p61.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (p64.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(p64.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (p67 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(p67,String)
            End If
            If (p70.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(p70.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (p73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(p73.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (p76.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(p76.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (p79.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(p79.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (DOTM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(DOTM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (p82.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(p82.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (p85.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(p85.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (p88.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(p88.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (p91.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(p91.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (p94.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(p94.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (p97.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(p97.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (p100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(p100.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (p103.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(p103.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (p106.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(p106.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (p109.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(p109.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (p112.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(p112.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (p115.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(p115.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (p118.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(p118.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (p121.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(p121.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (p124.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(p124.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (ES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(ES,String)
            End If
            If (p127 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(p127,String)
            End If
            If (NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(NAME,String)
            End If
            If (ORG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(ORG,String)
            End If
            If (PHONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(PHONE,String)
            End If
            If (p130.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(p130.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (p133.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(p133.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (p136.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(p136.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (p139.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(p139.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (p142.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(p142.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (p145 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(p145,String)
            End If
            If (p148.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(p148.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (p151.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(p151.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (p154 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(p154,String)
            End If
            If (p157.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(p157.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (QTR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(QTR1,String)
            End If
            If (QTR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(QTR2,String)
            End If
            If (QTR3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(QTR3,String)
            End If
            If (QTR4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(QTR4,String)
            End If
            If (p160.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(p160.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (p163.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(p163.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (p166.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(p166.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (SOS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(SOS,String)
            End If
            If (flags.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(flags.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (HotPjt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(HotPjt,String)
            End If
            If (HP_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(HP_Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (NewBOs.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(NewBOs.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Item_Count.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Item_Count.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Carc_Avail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Carc_Avail,String)
            End If
            If (Parts_avail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Parts_avail,String)
            End If
            If (Hours_Avail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Hours_Avail,String)
            End If
            If (Funds_Avail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Funds_Avail,String)
            End If
            If (Sort_Value.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Sort_Value.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Pushed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Pushed.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (AAC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(AAC,String)
            End If
            If (ERRC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(ERRC,String)
            End If
            If (SRC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(SRC,String)
            End If
            If (BDGT_CD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(BDGT_CD,String)
            End If
            If (MISTR_CNDMN_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(MISTR_CNDMN_8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (MISTR_CNDMN_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(MISTR_CNDMN_4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (DEPOT_CNDMN_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(DEPOT_CNDMN_8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (DEPOT_CNDMN_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(DEPOT_CNDMN_4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (SPARE_CUR_QTR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(SPARE_CUR_QTR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (SPARE_PAST_1_QTR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(SPARE_PAST_1_QTR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (SPARE_PAST_2_QTR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(SPARE_PAST_2_QTR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (SPARE_PAST_3_QTR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(SPARE_PAST_3_QTR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (BackorderCommentStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(BackorderCommentStatus.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (HAS_MRT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(HAS_MRT.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (BASE_CNDMN_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(BASE_CNDMN_8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (BASE_CNDMN_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(BASE_CNDMN_4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (LAST_PROCUR_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(LAST_PROCUR_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_NIIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIIN")
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_NIIN,String)
            End If
            If (Original_SSMA_TimeStamp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SSMA_TimeStamp")
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_SSMA_TimeStamp,Byte())
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
