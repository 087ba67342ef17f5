Namespace WelreRioCustomerDataSetTableAdapters
    
    Partial Public Class ShipToTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal c_shipno As String, ByVal c_custno As String, ByVal c_company As String, ByVal c_addr1 As String, ByVal c_addr2 As String, ByVal c_addr3 As String, ByVal c_addr4 As String, ByVal c_city As String, ByVal c_state As String, ByVal c_zip As String, ByVal c_contact As String, ByVal c_locphone As String, ByVal c_tolphone As String, ByVal c_locfaxphone As String, ByVal c_mobilephone As String, ByVal c_website As String, ByVal c_email As String, ByVal c_comt1 As String, ByVal c_comt2 As String, ByVal c_comt3 As String, ByVal c_class As String, ByVal c_hotnotes As String, ByVal c_dteadded As Global.System.Nullable(Of Date), ByVal c_dteupdated As Global.System.Nullable(Of Date), ByVal c_selname As String, ByVal c_active As Global.System.Nullable(Of Boolean), ByVal c_route1 As String, ByVal c_route2 As String, ByVal c_route3 As String, ByVal c_route4 As String, ByVal c_route5 As String, ByVal c_terrcode As String, ByVal c_taxcode As String, ByVal c_shipvia As String, ByVal c_owner As String, ByVal c_manager As String, ByVal c_framer As String, ByVal c_other As String, ByVal c_bushours As String, ByVal c_note As String, ByVal c_weekinc As Global.System.Nullable(Of Integer), ByVal c_ncdate As Global.System.Nullable(Of Date), ByVal c_lcdate As Global.System.Nullable(Of Date), ByVal c_mapcode As String, ByVal c_misc1 As String, ByVal c_misc2 As String, ByVal c_misc3 As String, ByVal c_misc4 As String, ByVal c_misc5 As String, ByVal c_miscval1 As Global.System.Nullable(Of Decimal), ByVal c_miscval2 As Global.System.Nullable(Of Decimal), ByVal c_miscval3 As Global.System.Nullable(Of Decimal), ByVal c_miscval4 As Global.System.Nullable(Of Decimal), ByVal c_miscval5 As Global.System.Nullable(Of Decimal), ByVal c_maillist As Global.System.Nullable(Of Boolean), ByVal c_mailname As String, ByVal c_emaillist As Global.System.Nullable(Of Boolean), ByVal c_mdvendor As String, ByVal c_glvendor As String, ByVal c_mbvendor As String, ByVal c_fbvendor As String, ByVal c_type1 As Global.System.Nullable(Of Boolean), ByVal c_type2 As Global.System.Nullable(Of Boolean), ByVal c_type3 As Global.System.Nullable(Of Boolean), ByVal c_type4 As Global.System.Nullable(Of Boolean), ByVal c_type5 As Global.System.Nullable(Of Boolean), ByVal c_type6 As Global.System.Nullable(Of Boolean), ByVal c_type7 As Global.System.Nullable(Of Boolean), ByVal c_type8 As Global.System.Nullable(Of Boolean), ByVal c_type9 As Global.System.Nullable(Of Boolean), ByVal c_type10 As Global.System.Nullable(Of Boolean), ByVal c_cntycode As String, ByVal c_srvcode As String, ByVal c_schtype As String, ByVal c_schstatus As Global.System.Nullable(Of Boolean), ByVal c_twicemth As Global.System.Nullable(Of Boolean), ByVal c_weekcnt As String, ByVal c_daycnt As String, ByVal c_srvamt As Global.System.Nullable(Of Decimal), ByVal c_startdte As Global.System.Nullable(Of Date), ByVal c_enddte As Global.System.Nullable(Of Date), ByVal c_contno As String, ByVal c_month1 As Global.System.Nullable(Of Boolean), ByVal c_month2 As Global.System.Nullable(Of Boolean), ByVal c_month3 As Global.System.Nullable(Of Boolean), ByVal c_month4 As Global.System.Nullable(Of Boolean), ByVal c_month5 As Global.System.Nullable(Of Boolean), ByVal c_month6 As Global.System.Nullable(Of Boolean), ByVal c_month7 As Global.System.Nullable(Of Boolean), ByVal c_month8 As Global.System.Nullable(Of Boolean), ByVal c_month9 As Global.System.Nullable(Of Boolean), ByVal c_month10 As Global.System.Nullable(Of Boolean), ByVal c_month11 As Global.System.Nullable(Of Boolean), ByVal c_month12 As Global.System.Nullable(Of Boolean), ByVal c_ups1 As Global.System.Nullable(Of Decimal), ByVal c_ups2 As Global.System.Nullable(Of Decimal), ByVal c_ups3 As Global.System.Nullable(Of Decimal), ByVal c_ups4 As Global.System.Nullable(Of Decimal), ByVal c_postcnt As Global.System.Nullable(Of Integer), ByVal c_lstsync As Global.System.Nullable(Of Date)) As Integer
            If (c_shipno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("c_shipno")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(c_shipno,String)
            End If
            If (c_custno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("c_custno")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(c_custno,String)
            End If
            If (c_company Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(c_company,String)
            End If
            If (c_addr1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(c_addr1,String)
            End If
            If (c_addr2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(c_addr2,String)
            End If
            If (c_addr3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(c_addr3,String)
            End If
            If (c_addr4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(c_addr4,String)
            End If
            If (c_city Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(c_city,String)
            End If
            If (c_state Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(c_state,String)
            End If
            If (c_zip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(c_zip,String)
            End If
            If (c_contact Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(c_contact,String)
            End If
            If (c_locphone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(c_locphone,String)
            End If
            If (c_tolphone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(c_tolphone,String)
            End If
            If (c_locfaxphone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(c_locfaxphone,String)
            End If
            If (c_mobilephone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(c_mobilephone,String)
            End If
            If (c_website Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(c_website,String)
            End If
            If (c_email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(c_email,String)
            End If
            If (c_comt1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(c_comt1,String)
            End If
            If (c_comt2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(c_comt2,String)
            End If
            If (c_comt3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(c_comt3,String)
            End If
            If (c_class Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(c_class,String)
            End If
            If (c_hotnotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(c_hotnotes,String)
            End If
            If (c_dteadded.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(c_dteadded.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (c_dteupdated.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(c_dteupdated.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (c_selname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(c_selname,String)
            End If
            If (c_active.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(c_active.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (c_route1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(c_route1,String)
            End If
            If (c_route2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(c_route2,String)
            End If
            If (c_route3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(c_route3,String)
            End If
            If (c_route4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(c_route4,String)
            End If
            If (c_route5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(c_route5,String)
            End If
            If (c_terrcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(c_terrcode,String)
            End If
            If (c_taxcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(c_taxcode,String)
            End If
            If (c_shipvia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(c_shipvia,String)
            End If
            If (c_owner Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(c_owner,String)
            End If
            If (c_manager Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(c_manager,String)
            End If
            If (c_framer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(c_framer,String)
            End If
            If (c_other Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(c_other,String)
            End If
            If (c_bushours Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(c_bushours,String)
            End If
            If (c_note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(c_note,String)
            End If
            If (c_weekinc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(c_weekinc.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (c_ncdate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(c_ncdate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (c_lcdate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(c_lcdate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (c_mapcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(c_mapcode,String)
            End If
            If (c_misc1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(c_misc1,String)
            End If
            If (c_misc2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(c_misc2,String)
            End If
            If (c_misc3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(c_misc3,String)
            End If
            If (c_misc4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(c_misc4,String)
            End If
            If (c_misc5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(c_misc5,String)
            End If
            If (c_miscval1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(c_miscval1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (c_miscval2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(c_miscval2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (c_miscval3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(c_miscval3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (c_miscval4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(c_miscval4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (c_miscval5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(c_miscval5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (c_maillist.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(c_maillist.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (c_mailname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(c_mailname,String)
            End If
            If (c_emaillist.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(c_emaillist.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (c_mdvendor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(c_mdvendor,String)
            End If
            If (c_glvendor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(c_glvendor,String)
            End If
            If (c_mbvendor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(c_mbvendor,String)
            End If
            If (c_fbvendor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(c_fbvendor,String)
            End If
            If (c_type1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(c_type1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (c_type2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(c_type2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (c_type3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(c_type3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (c_type4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(c_type4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (c_type5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(c_type5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (c_type6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(c_type6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (c_type7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(c_type7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (c_type8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(c_type8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (c_type9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(c_type9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (c_type10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(c_type10.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (c_cntycode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(c_cntycode,String)
            End If
            If (c_srvcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(c_srvcode,String)
            End If
            If (c_schtype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(c_schtype,String)
            End If
            If (c_schstatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(c_schstatus.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (c_twicemth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(c_twicemth.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (c_weekcnt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(c_weekcnt,String)
            End If
            If (c_daycnt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(c_daycnt,String)
            End If
            If (c_srvamt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(c_srvamt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (c_startdte.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(c_startdte.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (c_enddte.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(c_enddte.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (c_contno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(c_contno,String)
            End If
            If (c_month1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(c_month1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (c_month2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(c_month2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (c_month3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(c_month3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (c_month4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(c_month4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (c_month5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(c_month5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (c_month6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(c_month6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (c_month7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(c_month7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (c_month8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(c_month8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (c_month9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(c_month9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (c_month10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(c_month10.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (c_month11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(c_month11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (c_month12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(c_month12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (c_ups1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(c_ups1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (c_ups2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(c_ups2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (c_ups3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(c_ups3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (c_ups4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(c_ups4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (c_postcnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(c_postcnt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (c_lstsync.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(c_lstsync.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
