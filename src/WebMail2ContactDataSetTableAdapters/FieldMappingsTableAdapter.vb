Option Strict Off
Option Explicit On

Namespace WebMail2ContactDataSetTableAdapters
    
    Partial Public Class FieldMappingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Writes one FieldMappings row back through Adapter.UpdateCommand, whose parameters are
        ''' filled by position alone: 0 to 87 take the new values, 88 takes the original profile
        ''' name, and 89 to 258 take 85 flag-and-value pairs for the other original values. That is
        ''' 259 slots in total. The command must declare exactly that many parameters in exactly
        ''' this order, because a slot that drifts by one silently binds a value to the wrong
        ''' column. The return value is the number of rows the command reports as affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ProfileName As String,  _
                    ByVal Subject As String,  _
                    ByVal SubjectAttrib As String,  _
                    ByVal ToEmail As String,  _
                    ByVal ToEmailAttrib As String,  _
                    ByVal ToEmailName As String,  _
                    ByVal ToEmailNameAttrib As String,  _
                    ByVal FromEmail As String,  _
                    ByVal FromEmailAttrib As String,  _
                    ByVal FromEmailName As String,  _
                    ByVal FromEmailNameAttrib As String,  _
                    ByVal FilterBody As String,  _
                    ByVal FilterBodyAttrib As String,  _
                    ByVal ContactFolderName As String,  _
                    ByVal ContactFolderEntryID As String,  _
                    ByVal ContactFolderStoreID As String,  _
                    ByVal eMailFolderName As String,  _
                    ByVal eMailFolderEntryID As String,  _
                    ByVal eMailFolderStoreID As String,  _
                    ByVal Name As String,  _
                    ByVal NameAttrib As String,  _
                    ByVal eMail As String,  _
                    ByVal eMailAttrib As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address1Attrib As String,  _
                    ByVal Address2 As String,  _
                    ByVal Address2Attrib As String,  _
                    ByVal City As String,  _
                    ByVal CityAttrib As String,  _
                    ByVal State As String,  _
                    ByVal StateAttrib As String,  _
                    ByVal Zip As String,  _
                    ByVal ZipAttrib As String,  _
                    ByVal Phone As String,  _
                    ByVal PhoneAttrib As String,  _
                    ByVal Comments As String,  _
                    ByVal CommentsAttrib As String,  _
                    ByVal UserFieldName1 As String,  _
                    ByVal UserFieldName2 As String,  _
                    ByVal UserFieldName3 As String,  _
                    ByVal UserFieldName4 As String,  _
                    ByVal UserFieldName5 As String,  _
                    ByVal UserFieldName6 As String,  _
                    ByVal UserFieldName7 As String,  _
                    ByVal UserFieldName8 As String,  _
                    ByVal UserFieldName9 As String,  _
                    ByVal UserFieldName0 As String,  _
                    ByVal UserFieldOutlookMap1 As String,  _
                    ByVal UserFieldOutlookMap1Attrib As String,  _
                    ByVal UserFieldOutlookMap2 As String,  _
                    ByVal UserFieldOutlookMap2Attrib As String,  _
                    ByVal UserFieldOutlookMap3 As String,  _
                    ByVal UserFieldOutlookMap3Attrib As String,  _
                    ByVal UserFieldOutlookMap4 As String,  _
                    ByVal UserFieldOutlookMap4Attrib As String,  _
                    ByVal UserFieldOutlookMap5 As String,  _
                    ByVal UserFieldOutlookMap5Attrib As String,  _
                    ByVal UserFieldOutlookMap6 As String,  _
                    ByVal UserFieldOutlookMap6Attrib As String,  _
                    ByVal UserFieldOutlookMap7 As String,  _
                    ByVal UserFieldOutlookMap7Attrib As String,  _
                    ByVal UserFieldOutlookMap8 As String,  _
                    ByVal UserFieldOutlookMap8Attrib As String,  _
                    ByVal UserFieldOutlookMap9 As String,  _
                    ByVal UserFieldOutlookMap9Attrib As String,  _
                    ByVal UserFieldOutlookMap0 As String,  _
                    ByVal UserFieldOutlookMap0Attrib As String,  _
                    ByVal UseSenderEmail As Boolean,  _
                    ByVal Address1EOSText As String,  _
                    ByVal Address2EOSText As String,  _
                    ByVal CityEOSText As String,  _
                    ByVal CommentsEOSText As String,  _
                    ByVal NameEOSText As String,  _
                    ByVal PhoneEOSText As String,  _
                    ByVal StateEOSText As String,  _
                    ByVal SubjectMappedTo As String,  _
                    ByVal UserFieldOutlookMap0EOSText As String,  _
                    ByVal UserFieldOutlookMap1EOSText As String,  _
                    ByVal UserFieldOutlookMap2EOSText As String,  _
                    ByVal UserFieldOutlookMap3EOSText As String,  _
                    ByVal UserFieldOutlookMap4EOSText As String,  _
                    ByVal UserFieldOutlookMap5EOSText As String,  _
                    ByVal UserFieldOutlookMap6EOSText As String,  _
                    ByVal UserFieldOutlookMap7EOSText As String,  _
                    ByVal UserFieldOutlookMap8EOSText As String,  _
                    ByVal UserFieldOutlookMap9EOSText As String,  _
                    ByVal ZipEOSText As String,  _
                    ByVal eMailAttribEOSText As String,  _
                    ByVal Original_ProfileName As String,  _
                    ByVal Original_Subject As String,  _
                    ByVal Original_SubjectAttrib As String,  _
                    ByVal Original_ToEmail As String,  _
                    ByVal Original_ToEmailAttrib As String,  _
                    ByVal Original_ToEmailName As String,  _
                    ByVal Original_ToEmailNameAttrib As String,  _
                    ByVal Original_FromEmail As String,  _
                    ByVal Original_FromEmailAttrib As String,  _
                    ByVal Original_FromEmailName As String,  _
                    ByVal Original_FromEmailNameAttrib As String,  _
                    ByVal Original_FilterBody As String,  _
                    ByVal Original_FilterBodyAttrib As String,  _
                    ByVal Original_ContactFolderName As String,  _
                    ByVal Original_ContactFolderEntryID As String,  _
                    ByVal Original_eMailFolderName As String,  _
                    ByVal Original_eMailFolderEntryID As String,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_NameAttrib As String,  _
                    ByVal Original_eMail As String,  _
                    ByVal Original_eMailAttrib As String,  _
                    ByVal Original_Address1 As String,  _
                    ByVal Original_Address1Attrib As String,  _
                    ByVal Original_Address2 As String,  _
                    ByVal Original_Address2Attrib As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_CityAttrib As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_StateAttrib As String,  _
                    ByVal Original_Zip As String,  _
                    ByVal Original_ZipAttrib As String,  _
                    ByVal Original_Phone As String,  _
                    ByVal Original_PhoneAttrib As String,  _
                    ByVal Original_Comments As String,  _
                    ByVal Original_CommentsAttrib As String,  _
                    ByVal Original_UserFieldName1 As String,  _
                    ByVal Original_UserFieldName2 As String,  _
                    ByVal Original_UserFieldName3 As String,  _
                    ByVal Original_UserFieldName4 As String,  _
                    ByVal Original_UserFieldName5 As String,  _
                    ByVal Original_UserFieldName6 As String,  _
                    ByVal Original_UserFieldName7 As String,  _
                    ByVal Original_UserFieldName8 As String,  _
                    ByVal Original_UserFieldName9 As String,  _
                    ByVal Original_UserFieldName0 As String,  _
                    ByVal Original_UserFieldOutlookMap1 As String,  _
                    ByVal Original_UserFieldOutlookMap1Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap2 As String,  _
                    ByVal Original_UserFieldOutlookMap2Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap3 As String,  _
                    ByVal Original_UserFieldOutlookMap3Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap4 As String,  _
                    ByVal Original_UserFieldOutlookMap4Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap5 As String,  _
                    ByVal Original_UserFieldOutlookMap5Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap6 As String,  _
                    ByVal Original_UserFieldOutlookMap6Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap7 As String,  _
                    ByVal Original_UserFieldOutlookMap7Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap8 As String,  _
                    ByVal Original_UserFieldOutlookMap8Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap9 As String,  _
                    ByVal Original_UserFieldOutlookMap9Attrib As String,  _
                    ByVal Original_UserFieldOutlookMap0 As String,  _
                    ByVal Original_UserFieldOutlookMap0Attrib As String,  _
                    ByVal Original_UseSenderEmail As Boolean,  _
                    ByVal Original_Address1EOSText As String,  _
                    ByVal Original_Address2EOSText As String,  _
                    ByVal Original_CityEOSText As String,  _
                    ByVal Original_CommentsEOSText As String,  _
                    ByVal Original_NameEOSText As String,  _
                    ByVal Original_PhoneEOSText As String,  _
                    ByVal Original_StateEOSText As String,  _
                    ByVal Original_SubjectMappedTo As String,  _
                    ByVal Original_UserFieldOutlookMap0EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap1EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap2EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap3EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap4EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap5EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap6EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap7EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap8EOSText As String,  _
                    ByVal Original_UserFieldOutlookMap9EOSText As String,  _
                    ByVal Original_ZipEOSText As String,  _
                    ByVal Original_eMailAttribEOSText As String) As Integer
            ' Only Nothing becomes DBNull.Value. ADO.NET treats a parameter whose Value is Nothing
            ' as not supplied, so a NULL has to be sent as DBNull. Any other string, including an
            ' empty one, is sent as text and is stored as text, not as NULL.
            If (ProfileName Is Nothing) Then
                ' Every assignment reads Me.Adapter.UpdateCommand again. If Adapter or its
                ' UpdateCommand is Nothing, this first assignment to slot 0 already fails with a
                ' NullReferenceException. No slot has been changed and no connection touched at
                ' that point, so the failure leaves nothing half done on the connection side.
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' The argument is already a String, so this conversion leaves the value as it is.
                ' The same holds for every CType(...,String) below.
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ProfileName,String)
            End If
            ' Each mapped field is followed by its Attrib value in the next slot. Subject is 1,
            ' SubjectAttrib 2, ToEmail 3, ToEmailAttrib 4. Inserting a column anywhere in this
            ' list moves every later index, including all the original-value slots from 88 on.
            If (Subject Is Nothing) Then
                ' Subject takes slot 1 and is compared through the pair 89/90. Across the whole
                ' method, the original flag for new slot i sits at 87+2i while i runs from 1 to
                ' 14. It sits at 85+2i for i of 16 and 17, and at 83+2i from 19 to 87. Each drop
                ' of 2 comes from a store ID that has no original pair. The original value slot is
                ' always the flag slot plus one.
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                ' No argument is checked against any other. A non-null Subject with a null
                ' SubjectAttrib, or the reverse, is sent exactly as given: one DBNull and one text
                ' value. Every mix of null and non-null inputs across the 88 new values is
                ' accepted without complaint.
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Subject,String)
            End If
            ' SubjectAttrib at slot 2 gives 87+2·2 = 91 as its original flag, which is the 91/92
            ' pair written further down in the original block.
            If (SubjectAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                ' Text is sent verbatim. Nothing in this method trims, checks length or rejects
                ' characters. A value with leading or trailing spaces is written with them, and
                ' the same spaces must appear in the matching original for the comparison to
                ' succeed.
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SubjectAttrib,String)
            End If
            ' The ToEmail group fills 3 to 6 in the order address, address Attrib, name, name
            ' Attrib. The FromEmail group repeats the same shape at 7 to 10.
            If (ToEmail Is Nothing) Then
                ' ToEmail at slot 3 works out to 87+2·3 = 93, so its original flag and value are
                ' 93 and 94.
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ToEmail,String)
            End If
            ' ToEmailAttrib at slot 4 maps to original flag 87+8 = 95 and value 96.
            If (ToEmailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ToEmailAttrib,String)
            End If
            ' ToEmailName at slot 5 is compared at 87+2·5 = 97/98. The address and the display
            ' name of the To group are set and compared as separate parameters, so a call can
            ' change one while passing the other unchanged.
            If (ToEmailName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ToEmailName,String)
            End If
            If (ToEmailNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ToEmailNameAttrib,String)
            End If
            ' FromEmail is 7, FromEmailAttrib 8, FromEmailName 9, FromEmailNameAttrib 10. These
            ' match the ToEmail slots plus four.
            If (FromEmail Is Nothing) Then
                ' FromEmail at slot 7 uses original flag 87+14 = 101. The To and From groups have
                ' the same four-slot shape and the same String type. Swapping two of their blocks
                ' would therefore compile and run without error while sending each value to the
                ' other column.
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FromEmail,String)
            End If
            If (FromEmailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FromEmailAttrib,String)
            End If
            If (FromEmailName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FromEmailName,String)
            End If
            If (FromEmailNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                ' FromEmailNameAttrib closes the From group at slot 10. Its original pair is
                ' 107/108, since 87+2·10 = 107.
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(FromEmailNameAttrib,String)
            End If
            ' FilterBody and FilterBodyAttrib take 11 and 12. After them the Attrib pattern pauses
            ' for six folder slots.
            If (FilterBody Is Nothing) Then
                ' FilterBody at 11 and FilterBodyAttrib at 12 are compared at 109/110 and 111/112.
                ' Those are 87+22 and 87+24, still on the first offset with no gap.
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(FilterBody,String)
            End If
            If (FilterBodyAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(FilterBodyAttrib,String)
            End If
            ' The contact folder takes three slots in a row: name 13, entry ID 14, store ID 15.
            ' The e-mail folder repeats this at 16 to 18.
            If (ContactFolderName Is Nothing) Then
                ' ContactFolderName at 13 maps to 87+26 = 113. The entry ID at 14 maps to 115, the
                ' highest new index for which the 87+2i rule gives the original position.
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ContactFolderName,String)
            End If
            If (ContactFolderEntryID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ContactFolderEntryID,String)
            End If
            ' ContactFolderStoreID is written here, but no original value for it is passed below.
            ' Its current database value is therefore never compared, and a change to it alone
            ' does not stop this update.
            If (ContactFolderStoreID Is Nothing) Then
                ' Because this store ID adds a new slot with no original pair, the rule for every
                ' later field drops from 87+2i to 85+2i. Slot 15 must still be assigned on each
                ' call, since the collection holds a parameter at index 15 like any other.
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ContactFolderStoreID,String)
            End If
            ' The e-mail folder takes name 16, entry ID 17, store ID 18. It keeps the same order
            ' as the contact folder at 13 to 15.
            If (eMailFolderName Is Nothing) Then
                ' eMailFolderName at 16 gives 85+2·16 = 117, so its original pair is 117/118.
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(eMailFolderName,String)
            End If
            If (eMailFolderEntryID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                ' eMailFolderEntryID at 17 gives 85+34 = 119. It is the last slot under the 85+2i
                ' rule.
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(eMailFolderEntryID,String)
            End If
            ' eMailFolderStoreID, like ContactFolderStoreID, has no original counterpart below. It
            ' is overwritten without being checked.
            If (eMailFolderStoreID Is Nothing) Then
                ' This second store ID, also without an original pair, shifts the rule once more.
                ' From Name at 19 onward the original flag is 83+2i. For example, 19 gives 121 and
                ' 87 gives 257, with no further breaks in between.
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(eMailFolderStoreID,String)
            End If
            ' The contact fields from 19 to 36 go in value-then-Attrib pairs. Name is 19/20, eMail
            ' 21/22, Address1 23/24, Address2 25/26, City 27/28, State 29/30, Zip 31/32, Phone
            ' 33/34, Comments 35/36. Their EOSText values do not sit beside them but come later,
            ' at 68 to 87.
            If (Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                ' Name at 19 is the first field under the 83+2i rule, which gives 121/122 for its
                ' original. Its EOSText at 72 follows the same rule and lands at 83+144 = 227.
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Name,String)
            End If
            If (NameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NameAttrib,String)
            End If
            If (eMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                ' eMail at 21 is compared at 83+42 = 125/126, and eMailAttrib at 22 at 127/128.
                ' Each of the two is passed as its own original pair, so the command gets both
                ' stored values to compare.
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(eMail,String)
            End If
            If (eMailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(eMailAttrib,String)
            End If
            ' Address1 23, Address1Attrib 24. Its EOSText is far away at 68, in the block that
            ' follows UseSenderEmail.
            If (Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                ' Address1 at 23 gives 83+46 = 129, matching the original pair at 129/130. The
                ' same rule puts Address1EOSText, at new slot 68, against 83+136 = 219.
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Address1,String)
            End If
            If (Address1Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Address1Attrib,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                ' Address2 at 25 is compared at 133/134, and Address2Attrib at 26 at 135/136.
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Address2,String)
            End If
            If (Address2Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Address2Attrib,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                ' City at 27 and CityAttrib at 28 give original flags 137 and 139. CityEOSText at
                ' 70 is compared at 223, far from these two, because the EOSText values form their
                ' own run.
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(City,String)
            End If
            If (CityAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CityAttrib,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                ' State at 29 maps to the original pair 141/142, and StateAttrib at 30 to 143/144.
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(State,String)
            End If
            If (StateAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(StateAttrib,String)
            End If
            ' Zip 31, ZipAttrib 32. ZipEOSText is at 86, cut off from the other address EOSText
            ' slots by the user-field block.
            If (Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                ' Zip at 31 maps to 145/146 and ZipAttrib at 32 to 147/148. ZipEOSText at 86 maps
                ' to 83+172 = 255/256, almost at the end.
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Zip,String)
            End If
            If (ZipAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ZipAttrib,String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                ' Phone at 33 and PhoneAttrib at 34 map to original flags 149 and 151.
                ' PhoneEOSText at 73 maps to 83+146 = 229.
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Phone,String)
            End If
            If (PhoneAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PhoneAttrib,String)
            End If
            ' Comments and CommentsAttrib close the fixed contact fields at 35/36. The user fields
            ' begin at 37.
            If (Comments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                ' Comments at 35 maps to 83+70 = 153/154, and CommentsAttrib at 36 to 155/156.
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Comments,String)
            End If
            If (CommentsAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CommentsAttrib,String)
            End If
            ' UserFieldName1 to UserFieldName9 take 37 to 45, so the index is 36 plus the digit.
            ' UserFieldName0 comes after 9, at 46, not before 1.
            If (UserFieldName1 Is Nothing) Then
                ' UserFieldName1 at 37 gives 83+74 = 157 for its original flag. The name fields
                ' have no Attrib slot of their own, unlike the map fields at 47 to 66. The ten
                ' names therefore take ten new slots, 37 to 46, and twenty original slots, 157 to
                ' 176.
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(UserFieldName1,String)
            End If
            If (UserFieldName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(UserFieldName2,String)
            End If
            If (UserFieldName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(UserFieldName3,String)
            End If
            If (UserFieldName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(UserFieldName4,String)
            End If
            If (UserFieldName5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                ' UserFieldName5 sits at 36+5 = 41 as a new value, and its original flag is 83+82
                ' = 165.
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(UserFieldName5,String)
            End If
            If (UserFieldName6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(UserFieldName6,String)
            End If
            If (UserFieldName7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(UserFieldName7,String)
            End If
            If (UserFieldName8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(UserFieldName8,String)
            End If
            If (UserFieldName9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                ' UserFieldName9 at 45 is compared at 173/174. The next slot, 46, belongs to
                ' UserFieldName0, because the numbering does not continue to a tenth numbered
                ' name.
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(UserFieldName9,String)
            End If
            ' UserFieldName0 is at 46, the last of the ten name slots. Here 0 is ordered after 9.
            If (UserFieldName0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                ' UserFieldName0 at 46 maps to 83+92 = 175. Code that walks these fields by number
                ' has to visit 1 to 9 and then 0 to hit these positions. Starting from 0 would put
                ' every name one slot off.
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(UserFieldName0,String)
            End If
            ' UserFieldOutlookMap n sits at 45+2n and its Attrib at 46+2n for n from 1 to 9. For
            ' example, map 3 is 51 and its Attrib 52. Map 0 again comes last, at 65/66.
            If (UserFieldOutlookMap1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                ' UserFieldOutlookMap1 at 47 is the first map slot, and its original flag is 83+94
                ' = 177. Each map value together with its Attrib uses two new slots and four
                ' original slots, which gives 20 new and 40 original slots for the ten maps.
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(UserFieldOutlookMap1,String)
            End If
            If (UserFieldOutlookMap1Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(UserFieldOutlookMap1Attrib,String)
            End If
            If (UserFieldOutlookMap2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(UserFieldOutlookMap2,String)
            End If
            If (UserFieldOutlookMap2Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(UserFieldOutlookMap2Attrib,String)
            End If
            If (UserFieldOutlookMap3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                ' Map 3 at 51 and its Attrib at 52 are compared at 185/186 and 187/188. The
                ' original block's own rule gives the same flag, 173+4·3 = 185.
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(UserFieldOutlookMap3,String)
            End If
            If (UserFieldOutlookMap3Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(UserFieldOutlookMap3Attrib,String)
            End If
            If (UserFieldOutlookMap4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(UserFieldOutlookMap4,String)
            End If
            If (UserFieldOutlookMap4Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(UserFieldOutlookMap4Attrib,String)
            End If
            If (UserFieldOutlookMap5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                ' Map 5's value at 55 gives 83+110 = 193 for its original flag, and its Attrib at
                ' 56 gives 195.
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(UserFieldOutlookMap5,String)
            End If
            If (UserFieldOutlookMap5Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(UserFieldOutlookMap5Attrib,String)
            End If
            If (UserFieldOutlookMap6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(UserFieldOutlookMap6,String)
            End If
            If (UserFieldOutlookMap6Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(UserFieldOutlookMap6Attrib,String)
            End If
            If (UserFieldOutlookMap7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(UserFieldOutlookMap7,String)
            End If
            If (UserFieldOutlookMap7Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(UserFieldOutlookMap7Attrib,String)
            End If
            If (UserFieldOutlookMap8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(UserFieldOutlookMap8,String)
            End If
            If (UserFieldOutlookMap8Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(UserFieldOutlookMap8Attrib,String)
            End If
            If (UserFieldOutlookMap9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                ' Map 9 at 63 and its Attrib at 64 are the last maps before map 0. Their originals
                ' occupy 209 to 212.
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(UserFieldOutlookMap9,String)
            End If
            If (UserFieldOutlookMap9Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(UserFieldOutlookMap9Attrib,String)
            End If
            ' UserFieldOutlookMap0 and its Attrib take 65 and 66. This keeps 0 after 9, as with
            ' the user field names.
            If (UserFieldOutlookMap0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                ' Map 0's value at 65 maps to the original pair 213/214, and its Attrib at 66 to
                ' 215/216. Together they close the twenty-slot map block that runs from 47 to 66.
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(UserFieldOutlookMap0,String)
            End If
            If (UserFieldOutlookMap0Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(UserFieldOutlookMap0Attrib,String)
            End If
            ' UseSenderEmail is a Boolean and cannot be Nothing, so there is no DBNull branch.
            ' This column always receives True or False.
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(UseSenderEmail,Boolean)
            ' The EOSText block from 68 to 87 follows its own order: Address1 68, Address2 69,
            ' City 70, Comments 71, Name 72, Phone 73, State 74. Then come SubjectMappedTo 75,
            ' UserFieldOutlookMap0 to 9 EOSText at 76 to 85, ZipEOSText 86 and eMailAttribEOSText
            ' 87. The position follows the command, not the grouping of the names.
            If (Address1EOSText Is Nothing) Then
                ' Address1EOSText at 68 is compared at 219/220. Between the map block and this run
                ' lies only the Boolean at slot 67. Its original takes two slots, 217/218, like
                ' every other paired original, so the 83+2i rule carries on unbroken across it.
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Address1EOSText,String)
            End If
            If (Address2EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Address2EOSText,String)
            End If
            If (CityEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                ' CityEOSText at 70 maps to 223/224, and CommentsEOSText at 71 maps to 225/226.
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(CityEOSText,String)
            End If
            If (CommentsEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(CommentsEOSText,String)
            End If
            If (NameEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                ' NameEOSText at 72 is compared at 227/228, even though Name itself is at 19 and
                ' is compared at 121/122. A change to the layout of either group does not move the
                ' other group's pair, except through the shared shift of all later indexes.
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(NameEOSText,String)
            End If
            If (PhoneEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PhoneEOSText,String)
            End If
            If (StateEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(StateEOSText,String)
            End If
            ' SubjectMappedTo sits inside the EOSText run at 75, between StateEOSText and the
            ' user-map EOSText slots. It is not stored next to Subject at 1.
            If (SubjectMappedTo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                ' SubjectMappedTo at 75 gives 83+150 = 233 for its original flag. It is a nullable
                ' String like its neighbours and is handled the same way, with DBNull only for
                ' Nothing.
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(SubjectMappedTo,String)
            End If
            ' In this block map 0 comes first. UserFieldOutlookMapn EOSText is at 76+n, so map 0
            ' is 76 and map 9 is 85. This is the reverse of the ordering at 47 to 66, where 0 is
            ' last.
            If (UserFieldOutlookMap0EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                ' In this block the slot is 76 plus the map number. Map 4's EOSText is therefore
                ' at 80, and its original flag is 83+160 = 243.
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(UserFieldOutlookMap0EOSText,String)
            End If
            If (UserFieldOutlookMap1EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(UserFieldOutlookMap1EOSText,String)
            End If
            If (UserFieldOutlookMap2EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(UserFieldOutlookMap2EOSText,String)
            End If
            If (UserFieldOutlookMap3EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(UserFieldOutlookMap3EOSText,String)
            End If
            If (UserFieldOutlookMap4EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(UserFieldOutlookMap4EOSText,String)
            End If
            If (UserFieldOutlookMap5EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(UserFieldOutlookMap5EOSText,String)
            End If
            If (UserFieldOutlookMap6EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(UserFieldOutlookMap6EOSText,String)
            End If
            If (UserFieldOutlookMap7EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(UserFieldOutlookMap7EOSText,String)
            End If
            If (UserFieldOutlookMap8EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(UserFieldOutlookMap8EOSText,String)
            End If
            If (UserFieldOutlookMap9EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                ' Map 9's EOSText at 85 is compared at 253/254, the last of the ten user-map
                ' EOSText pairs.
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(UserFieldOutlookMap9EOSText,String)
            End If
            ' ZipEOSText is at 86, after the ten user-map EOSText slots, even though the other
            ' address EOSText values are at 68 to 74.
            If (ZipEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                ' ZipEOSText at 86 maps to 83+172 = 255, the second-to-last original pair.
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(ZipEOSText,String)
            End If
            ' eMailAttribEOSText at 87 is the last new value. Every slot from 88 on carries a
            ' value as it was first loaded, and those slots are used for matching, not for
            ' writing.
            If (eMailAttribEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                ' Slots 0 to 87 hold 88 new values. Of these, all but ProfileName and the two
                ' store IDs get a flag and value pair, which makes 88 − 3 = 85 pairs, or 170
                ' slots. Adding those 170 to the 88 new values and the single slot 88 for the
                ' original profile name gives the 259 parameters used.
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(eMailAttribEOSText,String)
            End If
            ' The original profile name takes one slot with no null flag, unlike every original
            ' that follows. A Nothing here is passed as DBNull with nothing to mark it as null.
            If (Original_ProfileName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                ' Slots 0 and 88 are filled independently. When Original_ProfileName and
                ' ProfileName hold the same text, slot 0 writes back the value already given at
                ' slot 88. When they differ, slot 88 still carries the old text and slot 0 the new
                ' one.
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_ProfileName,String)
            End If
            ' Each remaining original takes a flag slot and a value slot. The flag is 1 with a
            ' DBNull value when the original was Nothing, and 0 with the value otherwise. A
            ' separate flag is needed because in SQL an equality test against NULL is never true,
            ' so a null original cannot be matched by value alone.
            If (Original_Subject Is Nothing) Then
                ' The flag is boxed as an Integer object, not a Boolean. The command's flag
                ' parameter receives the number 1 or 0.
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                ' Both slots of a pair are written in either branch, so neither keeps a value from
                ' an earlier call. This branch writes 1 and DBNull, and the other branch writes 0
                ' and the text.
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                ' When the original is present, the flag is 0 and the next slot holds the value to
                ' compare. An original of an empty string is therefore compared as text and does
                ' not match a stored NULL.
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Subject,String)
            End If
            ' Original_SubjectAttrib is the 2nd pair, 91/92. The original slots keep the same
            ' field order as the new values at 1 to 12.
            If (Original_SubjectAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                ' The null test on an original is the same Is Nothing test used for new values, so
                ' the flag at 91 is 1 only for Nothing. Two traces show it: Original_SubjectAttrib
                ' of Nothing gives 91 = 1 and 92 = DBNull, and Original_SubjectAttrib of "x" gives
                ' 91 = 0 and 92 = "x".
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_SubjectAttrib,String)
            End If
            ' The original ToEmail group takes 93 to 100. These are the new slots 3 to 6, each
            ' doubled and moved past 88.
            If (Original_ToEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                ' Original_ToEmail pairs with new slot 3, so its flag is 93 = 87+2·3. An index off
                ' by one here would send a 0 or 1 where the command expects the original text, and
                ' the original text where it expects a flag.
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_ToEmail,String)
            End If
            If (Original_ToEmailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ToEmailAttrib,String)
            End If
            If (Original_ToEmailName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                ' Original_ToEmailName at 97/98 pairs with new slot 5, and its Attrib at 99/100
                ' pairs with slot 6.
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_ToEmailName,String)
            End If
            If (Original_ToEmailNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_ToEmailNameAttrib,String)
            End If
            ' The original FromEmail group takes 101 to 108, matching new slots 7 to 10.
            If (Original_FromEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                ' Original_FromEmail at 101/102 pairs with new slot 7. The From originals end at
                ' 107/108, which pair with slot 10.
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_FromEmail,String)
            End If
            If (Original_FromEmailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_FromEmailAttrib,String)
            End If
            If (Original_FromEmailName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_FromEmailName,String)
            End If
            If (Original_FromEmailNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_FromEmailNameAttrib,String)
            End If
            ' Original_FilterBody is 109/110 and its Attrib 111/112.
            If (Original_FilterBody Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                ' Original_FilterBody at 109/110 is 87+2·11, and its Attrib at 111/112 is 87+2·12.
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_FilterBody,String)
            End If
            If (Original_FilterBodyAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_FilterBodyAttrib,String)
            End If
            ' Original_ContactFolderName is 113/114 and its entry ID 115/116. The next pair is
            ' already the e-mail folder name, because there is no original store ID slot.
            If (Original_ContactFolderName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_ContactFolderName,String)
            End If
            ' After this pair the contact folder store ID is skipped, so from here on original
            ' indexes no longer line up with new indexes by one fixed offset.
            If (Original_ContactFolderEntryID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                ' Original_ContactFolderEntryID at 115/116 ends the 87+2i run. The next pair, 117,
                ' already belongs to new slot 16, not to slot 15.
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_ContactFolderEntryID,String)
            End If
            ' Original_eMailFolderName is 117/118 and its entry ID 119/120. As with the contact
            ' folder, no original store ID follows.
            If (Original_eMailFolderName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                ' Original_eMailFolderName at 117 is 85+2·16, and its entry ID at 119 is 85+2·17.
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_eMailFolderName,String)
            End If
            If (Original_eMailFolderEntryID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                ' After 119/120 comes 121 for Original_Name. That is two further down than the
                ' 85+2i rule would give, because the e-mail store ID at new slot 18 also has no
                ' pair.
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_eMailFolderEntryID,String)
            End If
            ' The original contact fields from 121 to 156 keep the new order of 19 to 36, one pair
            ' per value or Attrib. Original_Name is 121/122, Original_Comments 153/154 and
            ' Original_CommentsAttrib 155/156.
            If (Original_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Name,String)
            End If
            If (Original_NameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                ' Original_NameAttrib at 123/124 is 83+2·20 and pairs with new slot 20.
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_NameAttrib,String)
            End If
            If (Original_eMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_eMail,String)
            End If
            If (Original_eMailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                ' Original_eMailAttrib at 127/128 pairs with new slot 22. It is passed separately
                ' from Original_eMail, so each of the two columns has its own null flag.
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_eMailAttrib,String)
            End If
            ' Original_Address1 is 129/130. Its new value is at 23.
            If (Original_Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Address1,String)
            End If
            If (Original_Address1Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Address1Attrib,String)
            End If
            If (Original_Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Address2,String)
            End If
            If (Original_Address2Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Address2Attrib,String)
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                ' Original_City at 137/138 is 83+2·27 and pairs with new slot 27.
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_City,String)
            End If
            If (Original_CityAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_CityAttrib,String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                ' Original_State at 141/142 pairs with new slot 29, and Original_StateAttrib at
                ' 143/144 pairs with 30.
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_State,String)
            End If
            If (Original_StateAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_StateAttrib,String)
            End If
            If (Original_Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                ' Original_Zip at 145/146 and Original_ZipAttrib at 147/148 pair with new slots 31
                ' and 32. Original_ZipEOSText comes much later, at 255/256.
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Zip,String)
            End If
            If (Original_ZipAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_ZipAttrib,String)
            End If
            If (Original_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                ' Original_Phone at 149/150 pairs with new slot 33.
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Phone,String)
            End If
            If (Original_PhoneAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_PhoneAttrib,String)
            End If
            If (Original_Comments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Comments,String)
            End If
            If (Original_CommentsAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                ' Original_CommentsAttrib at 155/156 is the last of the fixed contact pairs. The
                ' user field names begin at 157.
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_CommentsAttrib,String)
            End If
            ' Original_UserFieldName k uses flag 155+2k and value 156+2k for k from 1 to 9. For
            ' example, k=1 gives 157/158 and k=9 gives 173/174. Original_UserFieldName0 follows at
            ' 175/176.
            If (Original_UserFieldName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                ' Original_UserFieldName1 at 157/158 pairs with new slot 37. Each name original
                ' needs only one pair, because the names have no Attrib column in this command.
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_UserFieldName1,String)
            End If
            If (Original_UserFieldName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_UserFieldName2,String)
            End If
            If (Original_UserFieldName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_UserFieldName3,String)
            End If
            If (Original_UserFieldName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_UserFieldName4,String)
            End If
            If (Original_UserFieldName5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                ' Original_UserFieldName5 is at 155+2·5 = 165/166 and pairs with new slot 41.
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_UserFieldName5,String)
            End If
            If (Original_UserFieldName6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_UserFieldName6,String)
            End If
            If (Original_UserFieldName7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_UserFieldName7,String)
            End If
            If (Original_UserFieldName8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_UserFieldName8,String)
            End If
            If (Original_UserFieldName9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                ' Original_UserFieldName9 is at 173/174. The next pair, 175/176, is name 0 and not
                ' a tenth numbered name.
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_UserFieldName9,String)
            End If
            ' Original_UserFieldName0 is 175/176, again after 9.
            If (Original_UserFieldName0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                ' Original_UserFieldName0 at 175/176 pairs with new slot 46.
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_UserFieldName0,String)
            End If
            ' Each original user map takes four slots. Map n has its flag at 173+4n and its Attrib
            ' flag at 175+4n for n from 1 to 9, so map 1 is 177 to 180 and map 9 is 209 to 212.
            ' Map 0 comes last, at 213 to 216.
            If (Original_UserFieldOutlookMap1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                ' Original_UserFieldOutlookMap1 has its flag at 177 = 173+4·1 and its value at
                ' 178. Its Attrib follows at 179/180, and the two pair with new slots 47 and 48.
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_UserFieldOutlookMap1,String)
            End If
            If (Original_UserFieldOutlookMap1Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_UserFieldOutlookMap1Attrib,String)
            End If
            If (Original_UserFieldOutlookMap2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_UserFieldOutlookMap2,String)
            End If
            If (Original_UserFieldOutlookMap2Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_UserFieldOutlookMap2Attrib,String)
            End If
            If (Original_UserFieldOutlookMap3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                ' Map 3's original value at 186 matches new slot 51, and its Attrib pair 187/188
                ' matches slot 52.
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_UserFieldOutlookMap3,String)
            End If
            If (Original_UserFieldOutlookMap3Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_UserFieldOutlookMap3Attrib,String)
            End If
            If (Original_UserFieldOutlookMap4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_UserFieldOutlookMap4,String)
            End If
            If (Original_UserFieldOutlookMap4Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_UserFieldOutlookMap4Attrib,String)
            End If
            If (Original_UserFieldOutlookMap5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                ' Map 5 has 173+4·5 = 193 for the value flag and 195 for the Attrib flag. These
                ' pair with new slots 55 and 56.
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_UserFieldOutlookMap5,String)
            End If
            If (Original_UserFieldOutlookMap5Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_UserFieldOutlookMap5Attrib,String)
            End If
            If (Original_UserFieldOutlookMap6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_UserFieldOutlookMap6,String)
            End If
            If (Original_UserFieldOutlookMap6Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_UserFieldOutlookMap6Attrib,String)
            End If
            If (Original_UserFieldOutlookMap7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                ' Map 7 has 173+28 = 201 for its value flag and 203 for its Attrib flag, pairing
                ' with new slots 59 and 60.
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_UserFieldOutlookMap7,String)
            End If
            If (Original_UserFieldOutlookMap7Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_UserFieldOutlookMap7Attrib,String)
            End If
            If (Original_UserFieldOutlookMap8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_UserFieldOutlookMap8,String)
            End If
            If (Original_UserFieldOutlookMap8Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_UserFieldOutlookMap8Attrib,String)
            End If
            If (Original_UserFieldOutlookMap9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                ' Map 9's original value flag is 173+36 = 209 and its Attrib flag is 211. They
                ' pair with new slots 63 and 64.
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_UserFieldOutlookMap9,String)
            End If
            If (Original_UserFieldOutlookMap9Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_UserFieldOutlookMap9Attrib,String)
            End If
            ' Original_UserFieldOutlookMap0 is 213/214 and its Attrib 215/216. This matches the
            ' new order, where 0 comes after 9.
            If (Original_UserFieldOutlookMap0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                ' Original map 0's value at 213 pairs with new slot 65, and its Attrib at 215
                ' pairs with slot 66.
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_UserFieldOutlookMap0,String)
            End If
            If (Original_UserFieldOutlookMap0Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_UserFieldOutlookMap0Attrib,String)
            End If
            ' Original_UseSenderEmail is a Boolean and can never be Nothing, so its flag is always
            ' 0. A null stored value cannot be expressed here, so such a row would only be matched
            ' if the command's test for flag 0 also accepted NULL.
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
            ' Slot 218 carries the original Boolean for the comparison. Slot 67 carries the value
            ' to write.
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_UseSenderEmail,Boolean)
            ' The original EOSText block mirrors new slots 68 to 87. New index i has its original
            ' flag at 219+2(i-68) and value at 220+2(i-68). For example, SubjectMappedTo at 75
            ' maps to 233/234.
            If (Original_Address1EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                ' Original_Address1EOSText at 219/220 follows the Boolean pair 217/218. The
                ' EOSText originals therefore begin two slots after the map originals end at 216,
                ' not right after them.
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Address1EOSText,String)
            End If
            If (Original_Address2EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Address2EOSText,String)
            End If
            If (Original_CityEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                ' Original_CityEOSText at 223/224 pairs with new slot 70.
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_CityEOSText,String)
            End If
            If (Original_CommentsEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_CommentsEOSText,String)
            End If
            If (Original_NameEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                ' Original_NameEOSText at 227/228 pairs with new slot 72, well away from
                ' Original_Name at 121/122.
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_NameEOSText,String)
            End If
            If (Original_PhoneEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_PhoneEOSText,String)
            End If
            If (Original_StateEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                ' Original_StateEOSText at 231/232 is 219+2·(74−68) and pairs with new slot 74.
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_StateEOSText,String)
            End If
            ' Original_SubjectMappedTo is 233/234. It sits among the EOSText originals just as its
            ' new value sits at 75.
            If (Original_SubjectMappedTo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_SubjectMappedTo,String)
            End If
            ' Map 0 comes first here as well. Original EOSText for map n is at flag 235+2n and
            ' value 236+2n, so map 0 is 235/236 and map 9 is 253/254.
            If (Original_UserFieldOutlookMap0EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_UserFieldOutlookMap0EOSText,String)
            End If
            If (Original_UserFieldOutlookMap1EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_UserFieldOutlookMap1EOSText,String)
            End If
            If (Original_UserFieldOutlookMap2EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_UserFieldOutlookMap2EOSText,String)
            End If
            If (Original_UserFieldOutlookMap3EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_UserFieldOutlookMap3EOSText,String)
            End If
            If (Original_UserFieldOutlookMap4EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                ' Original map 4's EOSText at 243/244 is 235+2·4 and pairs with new slot 80.
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_UserFieldOutlookMap4EOSText,String)
            End If
            If (Original_UserFieldOutlookMap5EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_UserFieldOutlookMap5EOSText,String)
            End If
            If (Original_UserFieldOutlookMap6EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_UserFieldOutlookMap6EOSText,String)
            End If
            If (Original_UserFieldOutlookMap7EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_UserFieldOutlookMap7EOSText,String)
            End If
            If (Original_UserFieldOutlookMap8EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                ' Original map 8's EOSText at 251/252 pairs with new slot 84.
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_UserFieldOutlookMap8EOSText,String)
            End If
            If (Original_UserFieldOutlookMap9EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_UserFieldOutlookMap9EOSText,String)
            End If
            ' Original_ZipEOSText is 255/256, matching new slot 86.
            If (Original_ZipEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                ' Original_ZipEOSText's text at 256 is the last original value before the final
                ' pair.
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_ZipEOSText,String)
            End If
            ' The last pair, 257/258, fills slot 258, so every index from 0 to 258 has now been
            ' set. Leaving a slot unset would keep whatever value the previous call left in it.
            If (Original_eMailAttribEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                ' Index 258 is the highest one this method uses. If the command declares fewer
                ' than 259 parameters, one of these indexed assignments fails with an exception.
                ' The connection code comes after this point, so no connection has been opened
                ' when that happens.
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                ' After this pair the method reads the command's Connection. If the Connection is
                ' Nothing, reading its State fails with a NullReferenceException, and by then all
                ' 259 values are already sitting on the command.
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_eMailAttribEOSText,String)
            End If
            ' The state is captured before any open, so the Finally block can tell whether this
            ' method opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            ' ConnectionState is a flags enumeration, so only the Open bit is tested. A state that
            ' combines Open with Executing or Fetching counts as open and is not reopened.
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' The open happens before the Try. If it throws, the Finally block does not run,
                ' and there is no connection this method opened that would need closing.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            ' All 259 values live on the one UpdateCommand held by this adapter, so two calls on
            ' the same instance that overlap in time would overwrite each other's slots. An
            ' exception raised by ExecuteNonQuery, such as a database error, is not caught here.
            ' It reaches the caller after the Finally block has run.
            Try 
                ' ExecuteNonQuery returns the affected row count. A 0 means no row matched the
                ' profile name and every compared original, for example after a concurrent change
                ' or a deletion. No exception is raised for that case, so the caller must check
                ' the count.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                ' The Finally block runs before this value reaches the caller, so the connection
                ' is already restored when the count is returned.
                Return returnValue
            Finally
                ' The connection is closed only if it was Closed on entry. A connection the caller
                ' already held open, such as one shared with a transaction, is left open. A
                ' connection that entered in any state other than Closed is not closed here
                ' either.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Close sits in the Finally block, so it runs even when ExecuteNonQuery
                    ' throws, and a connection this method opened does not stay open after a
                    ' failure. The parameter values are not cleared. They remain on the command
                    ' until the next call overwrites them.
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
