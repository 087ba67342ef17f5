Option Strict Off
Option Explicit On

Namespace CustomerDataSetTableAdapters
    
    Partial Public Class ShipToTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_c_shipno As String, ByVal Original_c_custno As String, ByVal Original_c_company As String, ByVal Original_c_addr1 As String, ByVal Original_c_addr2 As String, ByVal Original_c_addr3 As String, ByVal Original_c_addr4 As String, ByVal Original_c_city As String, ByVal Original_c_state As String, ByVal Original_c_zip As String, ByVal Original_c_contact As String, ByVal Original_c_locphone As String, ByVal Original_c_tolphone As String, ByVal Original_c_locfaxphone As String, ByVal Original_c_mobilephone As String, ByVal Original_c_website As String, ByVal Original_c_email As String, ByVal Original_c_comt1 As String, ByVal Original_c_comt2 As String, ByVal Original_c_comt3 As String, ByVal Original_c_class As String, ByVal Original_c_hotnotes As String, ByVal Original_c_dteadded As Global.System.Nullable(Of Date), ByVal Original_c_dteupdated As Global.System.Nullable(Of Date), ByVal Original_c_selname As String, ByVal Original_c_active As Global.System.Nullable(Of Boolean), ByVal Original_c_route1 As String, ByVal Original_c_route2 As String, ByVal Original_c_route3 As String, ByVal Original_c_route4 As String, ByVal Original_c_route5 As String, ByVal Original_c_terrcode As String, ByVal Original_c_taxcode As String, ByVal Original_c_shipvia As String, ByVal Original_c_owner As String, ByVal Original_c_manager As String, ByVal Original_c_framer As String, ByVal Original_c_other As String, ByVal Original_c_bushours As String, ByVal Original_c_note As String, ByVal Original_c_weekinc As Global.System.Nullable(Of Integer), ByVal Original_c_ncdate As Global.System.Nullable(Of Date), ByVal Original_c_lcdate As Global.System.Nullable(Of Date), ByVal Original_c_mapcode As String, ByVal Original_c_misc1 As String, ByVal Original_c_misc2 As String, ByVal Original_c_misc3 As String, ByVal Original_c_misc4 As String, ByVal Original_c_misc5 As String, ByVal Original_c_miscval1 As Global.System.Nullable(Of Decimal), ByVal Original_c_miscval2 As Global.System.Nullable(Of Decimal), ByVal Original_c_miscval3 As Global.System.Nullable(Of Decimal), ByVal Original_c_miscval4 As Global.System.Nullable(Of Decimal), ByVal Original_c_miscval5 As Global.System.Nullable(Of Decimal), ByVal Original_c_maillist As Global.System.Nullable(Of Boolean), ByVal Original_c_mailname As String, ByVal Original_c_emaillist As Global.System.Nullable(Of Boolean), ByVal Original_c_mdvendor As String, ByVal Original_c_glvendor As String, ByVal Original_c_mbvendor As String, ByVal Original_c_fbvendor As String, ByVal Original_c_type1 As Global.System.Nullable(Of Boolean), ByVal Original_c_type2 As Global.System.Nullable(Of Boolean), ByVal Original_c_type3 As Global.System.Nullable(Of Boolean), ByVal Original_c_type4 As Global.System.Nullable(Of Boolean), ByVal Original_c_type5 As Global.System.Nullable(Of Boolean), ByVal Original_c_type6 As Global.System.Nullable(Of Boolean), ByVal Original_c_type7 As Global.System.Nullable(Of Boolean), ByVal Original_c_type8 As Global.System.Nullable(Of Boolean), ByVal Original_c_type9 As Global.System.Nullable(Of Boolean), ByVal Original_c_type10 As Global.System.Nullable(Of Boolean), ByVal Original_c_cntycode As String, ByVal Original_c_srvcode As String, ByVal Original_c_schtype As String, ByVal Original_c_schstatus As Global.System.Nullable(Of Boolean), ByVal Original_c_twicemth As Global.System.Nullable(Of Boolean), ByVal Original_c_weekcnt As String, ByVal Original_c_daycnt As String, ByVal Original_c_srvamt As Global.System.Nullable(Of Decimal), ByVal Original_c_startdte As Global.System.Nullable(Of Date), ByVal Original_c_enddte As Global.System.Nullable(Of Date), ByVal Original_c_contno As String, ByVal Original_c_month1 As Global.System.Nullable(Of Boolean), ByVal Original_c_month2 As Global.System.Nullable(Of Boolean), ByVal Original_c_month3 As Global.System.Nullable(Of Boolean), ByVal Original_c_month4 As Global.System.Nullable(Of Boolean), ByVal Original_c_month5 As Global.System.Nullable(Of Boolean), ByVal Original_c_month6 As Global.System.Nullable(Of Boolean), ByVal Original_c_month7 As Global.System.Nullable(Of Boolean), ByVal Original_c_month8 As Global.System.Nullable(Of Boolean), ByVal Original_c_month9 As Global.System.Nullable(Of Boolean), ByVal Original_c_month10 As Global.System.Nullable(Of Boolean), ByVal Original_c_month11 As Global.System.Nullable(Of Boolean), ByVal Original_c_month12 As Global.System.Nullable(Of Boolean), ByVal Original_c_ups1 As Global.System.Nullable(Of Decimal), ByVal Original_c_ups2 As Global.System.Nullable(Of Decimal), ByVal Original_c_ups3 As Global.System.Nullable(Of Decimal), ByVal Original_c_ups4 As Global.System.Nullable(Of Decimal), ByVal Original_c_postcnt As Global.System.Nullable(Of Integer), ByVal Original_c_lstsync As Global.System.Nullable(Of Date)) As Integer
            If (Original_c_shipno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_c_shipno")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_c_shipno,String)
            End If
            If (Original_c_custno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_c_custno")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_c_custno,String)
            End If
            If (Original_c_company Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_c_company,String)
            End If
            If (Original_c_addr1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_c_addr1,String)
            End If
            If (Original_c_addr2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_c_addr2,String)
            End If
            If (Original_c_addr3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_c_addr3,String)
            End If
            If (Original_c_addr4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_c_addr4,String)
            End If
            If (Original_c_city Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_c_city,String)
            End If
            If (Original_c_state Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_c_state,String)
            End If
            If (Original_c_zip Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_c_zip,String)
            End If
            If (Original_c_contact Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_c_contact,String)
            End If
            If (Original_c_locphone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_c_locphone,String)
            End If
            If (Original_c_tolphone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_c_tolphone,String)
            End If
            If (Original_c_locfaxphone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_c_locfaxphone,String)
            End If
            If (Original_c_mobilephone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_c_mobilephone,String)
            End If
            If (Original_c_website Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_c_website,String)
            End If
            If (Original_c_email Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_c_email,String)
            End If
            If (Original_c_comt1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_c_comt1,String)
            End If
            If (Original_c_comt2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_c_comt2,String)
            End If
            If (Original_c_comt3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_c_comt3,String)
            End If
            If (Original_c_class Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_c_class,String)
            End If
            If (Original_c_hotnotes Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_c_hotnotes,String)
            End If
            If (Original_c_dteadded.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_c_dteadded.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_c_dteupdated.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_c_dteupdated.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_c_selname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_c_selname,String)
            End If
            If (Original_c_active.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_c_active.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_c_route1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_c_route1,String)
            End If
            If (Original_c_route2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_c_route2,String)
            End If
            If (Original_c_route3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_c_route3,String)
            End If
            If (Original_c_route4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_c_route4,String)
            End If
            If (Original_c_route5 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_c_route5,String)
            End If
            If (Original_c_terrcode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_c_terrcode,String)
            End If
            If (Original_c_taxcode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_c_taxcode,String)
            End If
            If (Original_c_shipvia Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_c_shipvia,String)
            End If
            If (Original_c_owner Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_c_owner,String)
            End If
            If (Original_c_manager Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_c_manager,String)
            End If
            If (Original_c_framer Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_c_framer,String)
            End If
            If (Original_c_other Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_c_other,String)
            End If
            If (Original_c_bushours Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_c_bushours,String)
            End If
            If (Original_c_note Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_c_note,String)
            End If
            If (Original_c_weekinc.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_c_weekinc.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_c_ncdate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_c_ncdate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_c_lcdate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_c_lcdate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_c_mapcode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_c_mapcode,String)
            End If
            If (Original_c_misc1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_c_misc1,String)
            End If
            If (Original_c_misc2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_c_misc2,String)
            End If
            If (Original_c_misc3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_c_misc3,String)
            End If
            If (Original_c_misc4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_c_misc4,String)
            End If
            If (Original_c_misc5 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_c_misc5,String)
            End If
            If (Original_c_miscval1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_c_miscval1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_c_miscval2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_c_miscval2.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_c_miscval3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_c_miscval3.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_c_miscval4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_c_miscval4.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_c_miscval5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_c_miscval5.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_c_maillist.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_c_maillist.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_c_mailname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_c_mailname,String)
            End If
            If (Original_c_emaillist.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_c_emaillist.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_c_mdvendor Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_c_mdvendor,String)
            End If
            If (Original_c_glvendor Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_c_glvendor,String)
            End If
            If (Original_c_mbvendor Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_c_mbvendor,String)
            End If
            If (Original_c_fbvendor Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_c_fbvendor,String)
            End If
            If (Original_c_type1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_c_type1.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_c_type2.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_c_type3.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_c_type4.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_c_type5.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_c_type6.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type7.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_c_type7.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type8.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_c_type8.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type9.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_c_type9.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_c_type10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_c_type10.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_c_cntycode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_c_cntycode,String)
            End If
            If (Original_c_srvcode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_c_srvcode,String)
            End If
            If (Original_c_schtype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_c_schtype,String)
            End If
            If (Original_c_schstatus.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_c_schstatus.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_c_twicemth.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_c_twicemth.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_c_weekcnt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_c_weekcnt,String)
            End If
            If (Original_c_daycnt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_c_daycnt,String)
            End If
            If (Original_c_srvamt.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Original_c_srvamt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_c_startdte.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Original_c_startdte.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_c_enddte.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Original_c_enddte.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_c_contno Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Original_c_contno,String)
            End If
            If (Original_c_month1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Original_c_month1.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Original_c_month2.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(Original_c_month3.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(Original_c_month4.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(Original_c_month5.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(Original_c_month6.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month7.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(Original_c_month7.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month8.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(Original_c_month8.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month9.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(Original_c_month9.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(Original_c_month10.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month11.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(Original_c_month11.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_c_month12.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(Original_c_month12.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_c_ups1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(Original_c_ups1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_c_ups2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(Original_c_ups2.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_c_ups3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(Original_c_ups3.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_c_ups4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(Original_c_ups4.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_c_postcnt.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(Original_c_postcnt.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_c_lstsync.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(Original_c_lstsync.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
