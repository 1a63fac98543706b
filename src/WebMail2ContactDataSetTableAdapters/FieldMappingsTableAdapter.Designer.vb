Namespace WebMail2ContactDataSetTableAdapters
    
    Partial Public Class FieldMappingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ProfileName As String, ByVal Subject As String, ByVal SubjectAttrib As String, ByVal ToEmail As String, ByVal ToEmailAttrib As String, ByVal ToEmailName As String, ByVal ToEmailNameAttrib As String, ByVal FromEmail As String, ByVal FromEmailAttrib As String, ByVal FromEmailName As String, ByVal FromEmailNameAttrib As String, ByVal FilterBody As String, ByVal FilterBodyAttrib As String, ByVal ContactFolderName As String, ByVal ContactFolderEntryID As String, ByVal ContactFolderStoreID As String, ByVal eMailFolderName As String, ByVal eMailFolderEntryID As String, ByVal eMailFolderStoreID As String, ByVal Name As String, ByVal NameAttrib As String, ByVal eMail As String, ByVal eMailAttrib As String, ByVal Address1 As String, ByVal Address1Attrib As String, ByVal Address2 As String, ByVal Address2Attrib As String, ByVal City As String, ByVal CityAttrib As String, ByVal State As String, ByVal StateAttrib As String, ByVal Zip As String, ByVal ZipAttrib As String, ByVal Phone As String, ByVal PhoneAttrib As String, ByVal Comments As String, ByVal CommentsAttrib As String, ByVal UserFieldName1 As String, ByVal UserFieldName2 As String, ByVal UserFieldName3 As String, ByVal UserFieldName4 As String, ByVal UserFieldName5 As String, ByVal UserFieldName6 As String, ByVal UserFieldName7 As String, ByVal UserFieldName8 As String, ByVal UserFieldName9 As String, ByVal UserFieldName0 As String, ByVal UserFieldOutlookMap1 As String, ByVal UserFieldOutlookMap1Attrib As String, ByVal UserFieldOutlookMap2 As String, ByVal UserFieldOutlookMap2Attrib As String, ByVal UserFieldOutlookMap3 As String, ByVal UserFieldOutlookMap3Attrib As String, ByVal UserFieldOutlookMap4 As String, ByVal UserFieldOutlookMap4Attrib As String, ByVal UserFieldOutlookMap5 As String, ByVal UserFieldOutlookMap5Attrib As String, ByVal UserFieldOutlookMap6 As String, ByVal UserFieldOutlookMap6Attrib As String, ByVal UserFieldOutlookMap7 As String, ByVal UserFieldOutlookMap7Attrib As String, ByVal UserFieldOutlookMap8 As String, ByVal UserFieldOutlookMap8Attrib As String, ByVal UserFieldOutlookMap9 As String, ByVal UserFieldOutlookMap9Attrib As String, ByVal UserFieldOutlookMap0 As String, ByVal UserFieldOutlookMap0Attrib As String, ByVal UseSenderEmail As Boolean, ByVal Address1EOSText As String, ByVal Address2EOSText As String, ByVal CityEOSText As String, ByVal CommentsEOSText As String, ByVal NameEOSText As String, ByVal PhoneEOSText As String, ByVal StateEOSText As String, ByVal SubjectMappedTo As String, ByVal UserFieldOutlookMap0EOSText As String, ByVal UserFieldOutlookMap1EOSText As String, ByVal UserFieldOutlookMap2EOSText As String, ByVal UserFieldOutlookMap3EOSText As String, ByVal UserFieldOutlookMap4EOSText As String, ByVal UserFieldOutlookMap5EOSText As String, ByVal UserFieldOutlookMap6EOSText As String, ByVal UserFieldOutlookMap7EOSText As String, ByVal UserFieldOutlookMap8EOSText As String, ByVal UserFieldOutlookMap9EOSText As String, ByVal ZipEOSText As String, ByVal eMailAttribEOSText As String) As Integer
            If (ProfileName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ProfileName,String)
            End If
            If (Subject Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Subject,String)
            End If
            If (SubjectAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SubjectAttrib,String)
            End If
            If (ToEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ToEmail,String)
            End If
            If (ToEmailAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ToEmailAttrib,String)
            End If
            If (ToEmailName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ToEmailName,String)
            End If
            If (ToEmailNameAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ToEmailNameAttrib,String)
            End If
            If (FromEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(FromEmail,String)
            End If
            If (FromEmailAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FromEmailAttrib,String)
            End If
            If (FromEmailName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FromEmailName,String)
            End If
            If (FromEmailNameAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(FromEmailNameAttrib,String)
            End If
            If (FilterBody Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(FilterBody,String)
            End If
            If (FilterBodyAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(FilterBodyAttrib,String)
            End If
            If (ContactFolderName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ContactFolderName,String)
            End If
            If (ContactFolderEntryID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ContactFolderEntryID,String)
            End If
            If (ContactFolderStoreID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ContactFolderStoreID,String)
            End If
            If (eMailFolderName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(eMailFolderName,String)
            End If
            If (eMailFolderEntryID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(eMailFolderEntryID,String)
            End If
            If (eMailFolderStoreID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(eMailFolderStoreID,String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Name,String)
            End If
            If (NameAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(NameAttrib,String)
            End If
            If (eMail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(eMail,String)
            End If
            If (eMailAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(eMailAttrib,String)
            End If
            If (Address1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Address1,String)
            End If
            If (Address1Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Address1Attrib,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Address2,String)
            End If
            If (Address2Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Address2Attrib,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(City,String)
            End If
            If (CityAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CityAttrib,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(State,String)
            End If
            If (StateAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(StateAttrib,String)
            End If
            If (Zip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Zip,String)
            End If
            If (ZipAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ZipAttrib,String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Phone,String)
            End If
            If (PhoneAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PhoneAttrib,String)
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Comments,String)
            End If
            If (CommentsAttrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CommentsAttrib,String)
            End If
            If (UserFieldName1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(UserFieldName1,String)
            End If
            If (UserFieldName2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(UserFieldName2,String)
            End If
            If (UserFieldName3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(UserFieldName3,String)
            End If
            If (UserFieldName4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(UserFieldName4,String)
            End If
            If (UserFieldName5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(UserFieldName5,String)
            End If
            If (UserFieldName6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(UserFieldName6,String)
            End If
            If (UserFieldName7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(UserFieldName7,String)
            End If
            If (UserFieldName8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(UserFieldName8,String)
            End If
            If (UserFieldName9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(UserFieldName9,String)
            End If
            If (UserFieldName0 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(UserFieldName0,String)
            End If
            If (UserFieldOutlookMap1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(UserFieldOutlookMap1,String)
            End If
            If (UserFieldOutlookMap1Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(UserFieldOutlookMap1Attrib,String)
            End If
            If (UserFieldOutlookMap2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(UserFieldOutlookMap2,String)
            End If
            If (UserFieldOutlookMap2Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(UserFieldOutlookMap2Attrib,String)
            End If
            If (UserFieldOutlookMap3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(UserFieldOutlookMap3,String)
            End If
            If (UserFieldOutlookMap3Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(UserFieldOutlookMap3Attrib,String)
            End If
            If (UserFieldOutlookMap4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(UserFieldOutlookMap4,String)
            End If
            If (UserFieldOutlookMap4Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(UserFieldOutlookMap4Attrib,String)
            End If
            If (UserFieldOutlookMap5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(UserFieldOutlookMap5,String)
            End If
            If (UserFieldOutlookMap5Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(UserFieldOutlookMap5Attrib,String)
            End If
            If (UserFieldOutlookMap6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(UserFieldOutlookMap6,String)
            End If
            If (UserFieldOutlookMap6Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(UserFieldOutlookMap6Attrib,String)
            End If
            If (UserFieldOutlookMap7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(UserFieldOutlookMap7,String)
            End If
            If (UserFieldOutlookMap7Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(UserFieldOutlookMap7Attrib,String)
            End If
            If (UserFieldOutlookMap8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(UserFieldOutlookMap8,String)
            End If
            If (UserFieldOutlookMap8Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(UserFieldOutlookMap8Attrib,String)
            End If
            If (UserFieldOutlookMap9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(UserFieldOutlookMap9,String)
            End If
            If (UserFieldOutlookMap9Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(UserFieldOutlookMap9Attrib,String)
            End If
            If (UserFieldOutlookMap0 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(UserFieldOutlookMap0,String)
            End If
            If (UserFieldOutlookMap0Attrib Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(UserFieldOutlookMap0Attrib,String)
            End If
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(UseSenderEmail,Boolean)
            If (Address1EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Address1EOSText,String)
            End If
            If (Address2EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Address2EOSText,String)
            End If
            If (CityEOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(CityEOSText,String)
            End If
            If (CommentsEOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(CommentsEOSText,String)
            End If
            If (NameEOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(NameEOSText,String)
            End If
            If (PhoneEOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(PhoneEOSText,String)
            End If
            If (StateEOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(StateEOSText,String)
            End If
            If (SubjectMappedTo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(SubjectMappedTo,String)
            End If
            If (UserFieldOutlookMap0EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(UserFieldOutlookMap0EOSText,String)
            End If
            If (UserFieldOutlookMap1EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(UserFieldOutlookMap1EOSText,String)
            End If
            If (UserFieldOutlookMap2EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(UserFieldOutlookMap2EOSText,String)
            End If
            If (UserFieldOutlookMap3EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(UserFieldOutlookMap3EOSText,String)
            End If
            If (UserFieldOutlookMap4EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(UserFieldOutlookMap4EOSText,String)
            End If
            If (UserFieldOutlookMap5EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(UserFieldOutlookMap5EOSText,String)
            End If
            If (UserFieldOutlookMap6EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(UserFieldOutlookMap6EOSText,String)
            End If
            If (UserFieldOutlookMap7EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(UserFieldOutlookMap7EOSText,String)
            End If
            If (UserFieldOutlookMap8EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(UserFieldOutlookMap8EOSText,String)
            End If
            If (UserFieldOutlookMap9EOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(UserFieldOutlookMap9EOSText,String)
            End If
            If (ZipEOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(ZipEOSText,String)
            End If
            If (eMailAttribEOSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(eMailAttribEOSText,String)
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
