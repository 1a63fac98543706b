Imports System.IO
Imports System.Data.OleDb
Module Module1
    ''' <summary>
    ''' Toggles trace logging. GetRegData sets it from the DebugMode registry setting, and every
    ''' WriteLogFile call that passes it is skipped while it is False.
    ''' </summary>
    Public InDebugMode As Boolean = False

    ''' <summary>
    ''' Outlook application object for the rest of the program; nothing in this module assigns or
    ''' reads it.
    ''' </summary>
    Public gOutlook As Interop.Outlook.Application
    ''' <summary>
    ''' Password that ValidateRegistration hands to Crypt. Crypt reduces a password to one number
    ''' built from the sum of its character codes, so only that sum affects the result.
    ''' </summary>
    Public Const CryptKey As String = "WebMail2Contact"

    ''' <summary>
    ''' Password for encrypting and decrypting the install date stored under WKID in
    ''' CheckInGracePeriod. ValidateSerialNumber passes a literal with the same text instead of a
    ''' constant.
    ''' </summary>
    Public Const ConApp As String = "WebMail2Contact"

    'Reg vars
    Public RegCode As String
    ''' <summary>
    ''' Registration details that GetRegData fills from the Register key. ValidateSerialNumber and
    ''' CheckInGracePeriod check them.
    ''' </summary>
    Public RegLname As String
    Public RegFname As String
    Public RegMI As String
    Public RegeMail As String

    ''' <summary>
    ''' Set by CheckInGracePeriod to the days of trial remaining, or to 999 once registered. It goes
    ''' negative after the trial ends.
    ''' </summary>
    Public TrialDaysLeft As Integer

    ''' <summary>
    ''' Registry path holding the user's registration details and one encrypted copy of the install
    ''' date.
    ''' </summary>
    Public Const RegistryRegKey As String = "HKEY_CURRENT_USER\Software\VelvoraEnterprises\WebMail2Contact\Register"
    ''' <summary>
    ''' Second location for the encrypted install date. CheckInGracePeriod treats the trial as
    ''' expired when the two copies disagree.
    ''' </summary>
    Public Const RegistryHiddenRegKey As String = "HKEY_CURRENT_USER\SWSecurityKeys\WB2C\Register"
    ''' <summary>
    ''' Holds the DebugMode setting read by GetRegData.
    ''' </summary>
    Public Const RegistrySettingsKey As String = "HKEY_CURRENT_USER\Software\VelvoraEnterprises\WebMail2Contact\Settings"
    ''' <summary>
    ''' True when the trial is over. A successful ValidateRegistration clears it.
    ''' </summary>
    Public SWExpired As Boolean
    Public SWRegistered As Boolean
    ''' <summary>
    ''' True when the Register key has a non-empty DefaultsSet value.
    ''' </summary>
    Public DefaultsSet As Boolean

    ''' <summary>
    ''' There is one element per FieldMappings row. LoadVars resizes every array below to the row
    ''' count, and element i of each one describes the same profile, so the arrays must keep the
    ''' same length and order.
    ''' </summary>
    Public ProfileName() As String
    Public email() As String
    ''' <summary>
    ''' Most fields come as a value array plus an Attrib array, and many also have an EOS array,
    ''' each loaded from the database column of the matching name.
    ''' </summary>
    Public emailAttrib() As String
    Public emailEOS() As String
    Public Attrib() As String
    Public EOS() As String
    Public ToEmail() As String
    Public ToEmailAttrib() As String
    Public ToEmailName() As String
    Public ToEmailNameAttrib() As String
    Public FromEmail() As String
    Public FromEmailAttrib() As String
    Public FromEmailName() As String
    Public FromEmailNameAttrib() As String
    Public FilterBody() As String
    Public FilterBodyAttrib() As String
    ''' <summary>
    ''' Loaded through a Boolean conversion of its column rather than through ToString like the text
    ''' fields.
    ''' </summary>
    Public UseSenderEmail() As Boolean
    Public Subject() As String
    Public SubjectAttrib() As String
    Public ContactFolderName() As String
    ''' <summary>
    ''' Entry and store IDs of the target contacts folder, copied from the row as text.
    ''' </summary>
    Public ContactFolderEntryID() As String
    Public ContactFolderStoreID() As String
    Public eMailFolderName() As String
    Public eMailFolderEntryID() As String
    Public eMailFolderStoreID() As String
    Public Name() As String
    Public NameAttrib() As String
    Public NameEOS() As String
    Public Address1() As String
    Public Address1Attrib() As String
    Public Address1EOS() As String
    Public Address2() As String
    Public Address2Attrib() As String
    Public Address2EOS() As String
    Public City() As String
    Public CityAttrib() As String
    Public CityEOS() As String
    Public State() As String
    Public StateAttrib() As String
    Public StateEOS() As String
    Public Zip() As String
    Public ZipAttrib() As String
    Public ZipEOS() As String
    Public Phone() As String
    Public PhoneAttrib() As String
    Public PhoneEOS() As String
    Public Comments() As String
    Public CommentsAttrib() As String
    Public CommentsEOS() As String
    ''' <summary>
    ''' Ten user field names numbered 1 to 9 then 0. Each is paired with the OutlookMap, Attrib and
    ''' EOS arrays of the same digit.
    ''' </summary>
    Public UserFieldName1() As String
    Public UserFieldName2() As String
    Public UserFieldName3() As String
    Public UserFieldName4() As String
    Public UserFieldName5() As String
    Public UserFieldName6() As String
    Public UserFieldName7() As String
    Public UserFieldName8() As String
    Public UserFieldName9() As String
    Public UserFieldName0() As String
    Public UserFieldOutlookMap1() As String
    Public UserFieldOutlookMap1Attrib() As String
    Public UserFieldOutlookMap1EOS() As String
    Public UserFieldOutlookMap2() As String
    Public UserFieldOutlookMap2Attrib() As String
    Public UserFieldOutlookMap2EOS() As String
    Public UserFieldOutlookMap3() As String
    Public UserFieldOutlookMap3Attrib() As String
    Public UserFieldOutlookMap3EOS() As String
    Public UserFieldOutlookMap4() As String
    Public UserFieldOutlookMap4Attrib() As String
    Public UserFieldOutlookMap4EOS() As String
    Public UserFieldOutlookMap5() As String
    Public UserFieldOutlookMap5Attrib() As String
    Public UserFieldOutlookMap5EOS() As String
    Public UserFieldOutlookMap6() As String
    Public UserFieldOutlookMap6Attrib() As String
    Public UserFieldOutlookMap6EOS() As String
    Public UserFieldOutlookMap7() As String
    Public UserFieldOutlookMap7Attrib() As String
    Public UserFieldOutlookMap7EOS() As String
    Public UserFieldOutlookMap8() As String
    Public UserFieldOutlookMap8Attrib() As String
    Public UserFieldOutlookMap8EOS() As String
    Public UserFieldOutlookMap9() As String
    Public UserFieldOutlookMap9Attrib() As String
    Public UserFieldOutlookMap9EOS() As String
    Public UserFieldOutlookMap0() As String
    Public UserFieldOutlookMap0Attrib() As String
    Public UserFieldOutlookMap0EOS() As String
    ''' <summary>
    ''' Loaded from the SubjectMappedTo column.
    ''' </summary>
    Public SubjectMappedTo() As String

    Public Sub LoadVars()
1:
        Try
2:
            ' Trace entry, logged only in debug mode.
            WriteLogFile("LoadVars()", InDebugMode)
3:

4:
5:
6:
            ' The database is first looked for in the application's base directory.
            Dim DBPath As String = System.AppDomain.CurrentDomain.BaseDirectory
7:
            ' Cuts the path at its last directory separator. When the base directory ends in one,
            ' as "C:\App\" does, this gives "C:\App", so the appended "\WebMailToContact.mdb" has
            ' a single separator.
            DBPath = DBPath.Substring(0, DBPath.LastIndexOf(IO.Path.DirectorySeparatorChar))
8:

            DBPath = DBPath & "\WebMailToContact.mdb"
9:
            ' Dir returns an empty string when the file is missing, in which case the fixed
            ' install path is used. That fallback path is not checked itself.
            If Dir(DBPath) = "" Then
                DBPath = "C:\Program Files\Velvora Enterprises\WebMail2Contact\WebMailToContact.mdb"
            End If
10:
            ' The Jet 4.0 OLE DB provider opens Access .mdb files.
            Dim ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath
11:
            ' Fill opens and closes the connection on its own, so no connection object is held.
            Dim DA As OleDbDataAdapter = New OleDbDataAdapter("Select * from FieldMappings", ConnString)
12:
            Dim ds As DataSet = New DataSet
13:
            DA.Fill(ds)
14:
            Dim r As DataRow
15:
            ' Each array gets the upper bound Rows.Count - 1. With zero rows, ReDim x(-1) gives
            ' empty arrays and the loop below does not run.
            ReDim ProfileName(ds.Tables(0).Rows.Count - 1)
16:
            ReDim email(ds.Tables(0).Rows.Count - 1)
17:
            ReDim emailAttrib(ds.Tables(0).Rows.Count - 1)
18:
            ReDim emailEOS(ds.Tables(0).Rows.Count - 1)
19:
            ReDim FromEmail(ds.Tables(0).Rows.Count - 1)
20:
            ReDim FromEmailAttrib(ds.Tables(0).Rows.Count - 1)
21:
            ReDim ToEmail(ds.Tables(0).Rows.Count - 1)
22:
            ReDim ToEmailAttrib(ds.Tables(0).Rows.Count - 1)
23:
            ReDim FromEmailName(ds.Tables(0).Rows.Count - 1)
24:
            ReDim FromEmailNameAttrib(ds.Tables(0).Rows.Count - 1)
25:
            ReDim ToEmailName(ds.Tables(0).Rows.Count - 1)
26:
            ReDim ToEmailNameAttrib(ds.Tables(0).Rows.Count - 1)
27:
            ReDim UseSenderEmail(ds.Tables(0).Rows.Count - 1)
28:
            ReDim FilterBody(ds.Tables(0).Rows.Count - 1)
29:
            ReDim FilterBodyAttrib(ds.Tables(0).Rows.Count - 1)
30:
            ReDim Subject(ds.Tables(0).Rows.Count - 1)
31:
            ReDim SubjectAttrib(ds.Tables(0).Rows.Count - 1)
32:
            ReDim ContactFolderName(ds.Tables(0).Rows.Count - 1)
33:
            ReDim ContactFolderEntryID(ds.Tables(0).Rows.Count - 1)
34:
            ReDim ContactFolderStoreID(ds.Tables(0).Rows.Count - 1)
35:
            ReDim Name(ds.Tables(0).Rows.Count - 1)
36:
            ReDim NameAttrib(ds.Tables(0).Rows.Count - 1)
37:
            ReDim NameEOS(ds.Tables(0).Rows.Count - 1)
38:
            ReDim Address1(ds.Tables(0).Rows.Count - 1)
39:
            ReDim Address1Attrib(ds.Tables(0).Rows.Count - 1)
40:
            ReDim Address1EOS(ds.Tables(0).Rows.Count - 1)
41:
            ReDim Address2(ds.Tables(0).Rows.Count - 1)
42:
            ReDim Address2Attrib(ds.Tables(0).Rows.Count - 1)
43:
            ReDim Address2EOS(ds.Tables(0).Rows.Count - 1)
44:
            ReDim City(ds.Tables(0).Rows.Count - 1)
45:
            ReDim CityAttrib(ds.Tables(0).Rows.Count - 1)
46:
            ReDim CityEOS(ds.Tables(0).Rows.Count - 1)
47:
            ReDim State(ds.Tables(0).Rows.Count - 1)
48:
            ReDim StateAttrib(ds.Tables(0).Rows.Count - 1)
49:
            ReDim StateEOS(ds.Tables(0).Rows.Count - 1)
50:
            ReDim Zip(ds.Tables(0).Rows.Count - 1)
51:
            ReDim ZipAttrib(ds.Tables(0).Rows.Count - 1)
52:
            ReDim ZipEOS(ds.Tables(0).Rows.Count - 1)
53:
            ReDim Phone(ds.Tables(0).Rows.Count - 1)
54:
            ReDim PhoneAttrib(ds.Tables(0).Rows.Count - 1)
55:
            ReDim PhoneEOS(ds.Tables(0).Rows.Count - 1)
56:
            ReDim Comments(ds.Tables(0).Rows.Count - 1)
57:
            ReDim CommentsAttrib(ds.Tables(0).Rows.Count - 1)
58:
            ReDim CommentsEOS(ds.Tables(0).Rows.Count - 1)
59:
            ReDim eMailFolderEntryID(ds.Tables(0).Rows.Count - 1)
60:
            ReDim eMailFolderStoreID(ds.Tables(0).Rows.Count - 1)
61:
            ReDim eMailFolderName(ds.Tables(0).Rows.Count - 1)
62:
            ReDim UserFieldName1(ds.Tables(0).Rows.Count - 1)
63:
            ReDim UserFieldName2(ds.Tables(0).Rows.Count - 1)
64:
            ReDim UserFieldName3(ds.Tables(0).Rows.Count - 1)
65:
            ReDim UserFieldName4(ds.Tables(0).Rows.Count - 1)
66:
            ReDim UserFieldName5(ds.Tables(0).Rows.Count - 1)
67:
            ReDim UserFieldName6(ds.Tables(0).Rows.Count - 1)
68:
            ReDim UserFieldName7(ds.Tables(0).Rows.Count - 1)
69:
            ReDim UserFieldName8(ds.Tables(0).Rows.Count - 1)
70:
            ReDim UserFieldName9(ds.Tables(0).Rows.Count - 1)
71:
            ReDim UserFieldName0(ds.Tables(0).Rows.Count - 1)
72:
            ReDim UserFieldOutlookMap1(ds.Tables(0).Rows.Count - 1)
73:
            ReDim UserFieldOutlookMap2(ds.Tables(0).Rows.Count - 1)
74:
            ReDim UserFieldOutlookMap3(ds.Tables(0).Rows.Count - 1)
75:
            ReDim UserFieldOutlookMap4(ds.Tables(0).Rows.Count - 1)
76:
            ReDim UserFieldOutlookMap5(ds.Tables(0).Rows.Count - 1)
77:
            ReDim UserFieldOutlookMap6(ds.Tables(0).Rows.Count - 1)
78:
            ReDim UserFieldOutlookMap7(ds.Tables(0).Rows.Count - 1)
79:
            ReDim UserFieldOutlookMap8(ds.Tables(0).Rows.Count - 1)
80:
            ReDim UserFieldOutlookMap9(ds.Tables(0).Rows.Count - 1)
81:
            ReDim UserFieldOutlookMap0(ds.Tables(0).Rows.Count - 1)
82:
            ReDim UserFieldOutlookMap1Attrib(ds.Tables(0).Rows.Count - 1)
83:
            ReDim UserFieldOutlookMap2Attrib(ds.Tables(0).Rows.Count - 1)
84:
            ReDim UserFieldOutlookMap3Attrib(ds.Tables(0).Rows.Count - 1)
85:
            ReDim UserFieldOutlookMap4Attrib(ds.Tables(0).Rows.Count - 1)
86:
            ReDim UserFieldOutlookMap5Attrib(ds.Tables(0).Rows.Count - 1)
87:
            ReDim UserFieldOutlookMap6Attrib(ds.Tables(0).Rows.Count - 1)
88:
            ReDim UserFieldOutlookMap7Attrib(ds.Tables(0).Rows.Count - 1)
89:
            ReDim UserFieldOutlookMap8Attrib(ds.Tables(0).Rows.Count - 1)
90:
            ReDim UserFieldOutlookMap9Attrib(ds.Tables(0).Rows.Count - 1)
91:
            ReDim UserFieldOutlookMap0Attrib(ds.Tables(0).Rows.Count - 1)
92:
            ReDim UserFieldOutlookMap1EOS(ds.Tables(0).Rows.Count - 1)
93:
            ReDim UserFieldOutlookMap2EOS(ds.Tables(0).Rows.Count - 1)
94:
            ReDim UserFieldOutlookMap3EOS(ds.Tables(0).Rows.Count - 1)
95:
            ReDim UserFieldOutlookMap4EOS(ds.Tables(0).Rows.Count - 1)
96:
            ReDim UserFieldOutlookMap5EOS(ds.Tables(0).Rows.Count - 1)
97:
            ReDim UserFieldOutlookMap6EOS(ds.Tables(0).Rows.Count - 1)
98:
            ReDim UserFieldOutlookMap7EOS(ds.Tables(0).Rows.Count - 1)
99:
            ReDim UserFieldOutlookMap8EOS(ds.Tables(0).Rows.Count - 1)
100:
            ReDim UserFieldOutlookMap9EOS(ds.Tables(0).Rows.Count - 1)
101:
            ReDim UserFieldOutlookMap0EOS(ds.Tables(0).Rows.Count - 1)
102:
            ReDim SubjectMappedTo(ds.Tables(0).Rows.Count - 1)
103:

            ' The Int16 counter limits the loop to 32767 rows. The same i indexes the row and
            ' every array.
            For i As Int16 = 0 To ds.Tables(0).Rows.Count - 1
104:
                r = ds.Tables(0).Rows(i)
105:
                ' Columns are read by name, so a renamed or missing column raises an error that
                ' ends the load with the arrays partly filled. ToString turns a null (DBNull)
                ' field into an empty string.
                ProfileName(i) = r("ProfileName").ToString
106:
                email(i) = r("eMail").ToString
107:
                emailAttrib(i) = r("eMailAttrib").ToString
108:
                emailEOS(i) = r("eMailAttribEOSText").ToString
109:
                FromEmail(i) = r("FromEmail").ToString
110:
                FromEmailAttrib(i) = r("FromEmailAttrib").ToString
111:
                ToEmail(i) = r("ToEmail").ToString
112:
                ToEmailAttrib(i) = r("ToEmailAttrib").ToString
113:
                FromEmailName(i) = r("FromEmailName").ToString
114:
                FromEmailNameAttrib(i) = r("FromEmailNameAttrib").ToString
115:
                ToEmailName(i) = r("ToEmailName").ToString
116:
                ToEmailNameAttrib(i) = r("ToEmailNameAttrib").ToString
117:
                ' This column goes through CType instead of ToString, so a null field here cannot
                ' be converted to Boolean and raises an error.
                UseSenderEmail(i) = CType(r("UseSenderEmail"), Boolean)
118:
                FilterBody(i) = r("FilterBody").ToString
119:
                FilterBodyAttrib(i) = r("FilterBodyAttrib").ToString
120:
                Subject(i) = r("Subject").ToString
121:
                SubjectAttrib(i) = r("SubjectAttrib").ToString
122:
                ContactFolderName(i) = r("ContactFolderName").ToString
123:
                ContactFolderEntryID(i) = r("ContactFolderEntryID").ToString
124:
                ContactFolderStoreID(i) = r("ContactFolderStoreID").ToString
125:
                Name(i) = r("Name").ToString
126:
                NameAttrib(i) = r("NameAttrib").ToString
127:
                ' EOS values come from columns whose names end in EOSText.
                NameEOS(i) = r("NameEOSText").ToString
128:
                Address1(i) = r("Address1").ToString
129:
                Address1Attrib(i) = r("Address1Attrib").ToString
130:
                Address1EOS(i) = r("Address1EOSText").ToString
131:
                Address2(i) = r("Address2").ToString
132:
                Address2Attrib(i) = r("Address2Attrib").ToString
133:
                Address2EOS(i) = r("Address2EOSText").ToString
134:
                City(i) = r("City").ToString
135:
                CityAttrib(i) = r("CityAttrib").ToString
136:
                CityEOS(i) = r("CityEOSText").ToString
137:
                State(i) = r("State").ToString
138:
                StateAttrib(i) = r("StateAttrib").ToString
139:
                StateEOS(i) = r("StateEOSText").ToString
140:
                Zip(i) = r("Zip").ToString
141:
                ZipAttrib(i) = r("ZipAttrib").ToString
142:
                ZipEOS(i) = r("ZipEOSText").ToString
143:
                Phone(i) = r("Phone").ToString
144:
                PhoneAttrib(i) = r("PhoneAttrib").ToString
145:
                PhoneEOS(i) = r("PhoneEOSText").ToString
146:
                Comments(i) = r("Comments").ToString
147:
                CommentsAttrib(i) = r("CommentsAttrib").ToString
148:
                CommentsEOS(i) = r("CommentsEOSText").ToString
149:
                eMailFolderEntryID(i) = r("eMailFolderEntryID").ToString
150:
                eMailFolderStoreID(i) = r("eMailFolderStoreID").ToString
151:
                eMailFolderName(i) = r("eMailFolderName").ToString
152:
                UserFieldName1(i) = r("UserFieldName1").ToString
153:
                UserFieldName2(i) = r("UserFieldName2").ToString
154:
                UserFieldName3(i) = r("UserFieldName3").ToString
155:
                UserFieldName4(i) = r("UserFieldName4").ToString
156:
                UserFieldName5(i) = r("UserFieldName5").ToString
157:
                UserFieldName6(i) = r("UserFieldName6").ToString
158:
                UserFieldName7(i) = r("UserFieldName7").ToString
159:
                UserFieldName8(i) = r("UserFieldName8").ToString
160:
                UserFieldName9(i) = r("UserFieldName9").ToString
161:
                UserFieldName0(i) = r("UserFieldName0").ToString
162:
                UserFieldOutlookMap1(i) = r("UserFieldOutlookMap1").ToString
163:
                UserFieldOutlookMap2(i) = r("UserFieldOutlookMap2").ToString
164:
                UserFieldOutlookMap3(i) = r("UserFieldOutlookMap3").ToString
165:
                UserFieldOutlookMap4(i) = r("UserFieldOutlookMap4").ToString
166:
                UserFieldOutlookMap5(i) = r("UserFieldOutlookMap5").ToString
167:
                UserFieldOutlookMap6(i) = r("UserFieldOutlookMap6").ToString
168:
                UserFieldOutlookMap7(i) = r("UserFieldOutlookMap7").ToString
169:
                UserFieldOutlookMap8(i) = r("UserFieldOutlookMap8").ToString
170:
                UserFieldOutlookMap9(i) = r("UserFieldOutlookMap9").ToString
171:
                UserFieldOutlookMap0(i) = r("UserFieldOutlookMap0").ToString
172:
                UserFieldOutlookMap1Attrib(i) = r("UserFieldOutlookMap1Attrib").ToString
173:
                UserFieldOutlookMap2Attrib(i) = r("UserFieldOutlookMap2Attrib").ToString
174:
                UserFieldOutlookMap3Attrib(i) = r("UserFieldOutlookMap3Attrib").ToString
175:
                UserFieldOutlookMap4Attrib(i) = r("UserFieldOutlookMap4Attrib").ToString
176:
                UserFieldOutlookMap5Attrib(i) = r("UserFieldOutlookMap5Attrib").ToString
177:
                UserFieldOutlookMap6Attrib(i) = r("UserFieldOutlookMap6Attrib").ToString
178:
                UserFieldOutlookMap7Attrib(i) = r("UserFieldOutlookMap7Attrib").ToString
179:
                UserFieldOutlookMap8Attrib(i) = r("UserFieldOutlookMap8Attrib").ToString
180:
                UserFieldOutlookMap9Attrib(i) = r("UserFieldOutlookMap9Attrib").ToString
181:
                UserFieldOutlookMap0Attrib(i) = r("UserFieldOutlookMap0Attrib").ToString
182:
                UserFieldOutlookMap1EOS(i) = r("UserFieldOutlookMap1EOSText").ToString
183:
                UserFieldOutlookMap2EOS(i) = r("UserFieldOutlookMap2EOSText").ToString
184:
                UserFieldOutlookMap3EOS(i) = r("UserFieldOutlookMap3EOSText").ToString
185:
                UserFieldOutlookMap4EOS(i) = r("UserFieldOutlookMap4EOSText").ToString
186:
                UserFieldOutlookMap5EOS(i) = r("UserFieldOutlookMap5EOSText").ToString
187:
                UserFieldOutlookMap6EOS(i) = r("UserFieldOutlookMap6EOSText").ToString
188:
                UserFieldOutlookMap7EOS(i) = r("UserFieldOutlookMap7EOSText").ToString
189:
                UserFieldOutlookMap8EOS(i) = r("UserFieldOutlookMap8EOSText").ToString
190:
                UserFieldOutlookMap9EOS(i) = r("UserFieldOutlookMap9EOSText").ToString
191:
                UserFieldOutlookMap0EOS(i) = r("UserFieldOutlookMap0EOSText").ToString
192:
                SubjectMappedTo(i) = r("SubjectMappedTo").ToString
193:
            Next
194:
            ' Releases the references. After Fill the adapter keeps no connection open.
            ds = Nothing
195:
            da = Nothing
196:
            r = Nothing
197:
        Catch ex As Exception
198:
            ' Err.Erl gives the last numbered label reached, which shows which step failed. The
            ' True argument logs the error whatever the debug setting.
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & "Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
199:
        End Try
    End Sub
    ''' <summary>
    ''' Returns the ProfileName of each FieldMappings row in table order. It finds the database the
    ''' same way LoadVars does.
    ''' </summary>
    Public Function GetProfiles() As String()
        Try
2:

3:
4:
5:
6:
            Dim DBPath As String = System.AppDomain.CurrentDomain.BaseDirectory
7:
            DBPath = DBPath.Substring(0, DBPath.LastIndexOf(IO.Path.DirectorySeparatorChar))
8:

            DBPath = DBPath & "\WebMailToContact.mdb"
            If Dir(DBPath) = "" Then
                DBPath = "C:\Program Files\Velvora Enterprises\WebMail2Contact\WebMailToContact.mdb"
            End If
9:
            Dim ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath
10:
            Dim DA As OleDbDataAdapter = New OleDbDataAdapter("Select ProfileName from FieldMappings", ConnString)
11:
            Dim ds As DataSet = New DataSet
12:
            DA.Fill(ds)
13:
            Dim r As DataRow
14:
            ' An empty table gives a one-element array holding an empty string, so callers get at
            ' least one entry instead of an empty array.
            If ds.Tables(0).Rows.Count = 0 Then
15:
                GetProfiles = New String() {""}
16:
                Exit Function
            End If
17:
            Dim Profs(ds.Tables(0).Rows.Count - 1) As String
18:
            ' The counter starts at 1, so i - 1 is both the row index and the array index.
            For i As Int16 = 1 To ds.Tables(0).Rows.Count
19:
                r = ds.Tables(0).Rows(i - 1)
20:
                Profs(i - 1) = r("ProfileName").ToString
21:
            Next
22:
            ' Assigning to the function name sets the return value, and the cleanup lines after it
            ' still run. If an exception occurs before this line, the function returns Nothing.
            GetProfiles = Profs
23:
            ds = Nothing
24:
            da = Nothing
25:
            r = Nothing
26:
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Function
    ''' <summary>
    ''' Writes one line of the form "timestamp==&gt;text" to the log file. Callers pass InDebugMode
    ''' for trace lines and True for errors.
    ''' </summary>
    Public Sub WriteLogFile(ByVal TextToWrite As String, Optional ByVal DebugMode As Boolean = True)
        Try
            Dim LogFileName As String

2:
            ' Debug-only messages stop here when debug mode is off.
            If DebugMode = False Then
                Exit Sub
            End If
3:
4:
            LogFileName = System.AppDomain.CurrentDomain.BaseDirectory
5:
            LogFileName = LogFileName.Substring(0, LogFileName.LastIndexOf(IO.Path.DirectorySeparatorChar))
6:
            ' The log goes beside the application only when WebMail2Contact.dll is found there;
            ' otherwise the fixed install path is used.
            If Dir(LogFileName & "\WebMail2Contact.dll") = "" Then
7:
                LogFileName = "C:\Program Files\Velvora Enterprises\WebMail2Contact\WebMail2Contact.Log"
8:
            Else
9:
                LogFileName = LogFileName & "\WebMail2Contact.log"
10:
            End If
11:
            ' An existing log is appended to. Otherwise the code below creates a new file.
            If Dir(LogFileName) <> "" Then
12:
                Using sw As StreamWriter = File.AppendText(LogFileName)
13:
                    sw.WriteLine(System.DateTime.Now & "==>" & TextToWrite)
14:
                    sw.Close()
15:
                End Using
16:
                Exit Sub
            End If
17:
            Using sw As StreamWriter = New StreamWriter(LogFileName)
18:
                sw.WriteLine(System.DateTime.Now & "==>" & TextToWrite)
19:
                sw.Close()
20:
            End Using
21:
        Catch ex As Exception
            ' Errors here go to Trace rather than back into WriteLogFile, so a log that cannot be
            ' written does not cause recursion.
            System.Diagnostics.Trace.WriteLine("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl)
        End Try
    End Sub
    ''' <summary>
    ''' Shifts each character code by an amount derived from the password and the character's
    ''' position, cycling through six positions, and DeCrypt reverses it. The output is as long as
    ''' the input. Both parameters are untyped ByRef, so a variable passed as EncryptPassword comes
    ''' back holding the derived number.
    ''' </summary>
    Public Function Crypt(ByRef TextToEncrypt, ByRef EncryptPassword) As String
        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod.Name, InDebugMode)
            Dim y, X, n, i, m As Integer
            Dim w As String
            y = 0
            X = 0
            n = 0
            i = 0
            m = 0
            w = ""
            ' Sums the character codes of the password.
            For n = 1 To Len(EncryptPassword)
                X = Asc(Mid(EncryptPassword, n, 1))
                i = i + X
            Next
            ' The key is the sum divided by 60 and rounded down: a sum of 1000 gives Int(16.67) =
            ' 16.
            i = Int(i * 0.1 / 6)
            ' From here on, EncryptPassword holds that number rather than the text, and the
            ' offsets below use it arithmetically.
            EncryptPassword = i
            m = 0
            For y = 1 To Len(TextToEncrypt)
                X = Asc(Mid(TextToEncrypt, y, 1))
                ' m runs 1, 2, 3, 4, 5, 0 for characters 1 to 6 and then repeats, and it picks
                ' which offset applies.
                m = m + 1
                If m = 6 Then m = 0
                i = 0
                ' The signs of the offsets follow a fixed pattern that DeCrypt mirrors. For
                ' example, with key 16 the first character 'A' (65) has m = 1 and becomes 65 + 11
                ' + 1 = 77, which is 'M'.
                If m = 0 Then i = X - (EncryptPassword - 2)
                If m = 1 Then i = X + (EncryptPassword - 5)
                If m = 2 Then i = X - (EncryptPassword - 4)
                If m = 3 Then i = X + (EncryptPassword - 2)
                If m = 4 Then i = X - (EncryptPassword - 3)
                If m = 5 Then i = X + (EncryptPassword - 5)
                ' Adding the position m as well makes equal characters in different slots encrypt
                ' differently.
                i = i + m
                w = w & Chr(i)
            Next
            Crypt = w
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Function
    ''' <summary>
    ''' Inverse of Crypt for the same password. Each branch flips the sign of Crypt's offset for the
    ''' same m and subtracts m instead of adding it.
    ''' </summary>
    Public Function DeCrypt(ByRef TextToEncrypt, ByRef EncryptPassword) As String
        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod.Name, InDebugMode)
            Dim y, X, n, i, m As Integer
            Dim w As String
            y = 0
            X = 0
            n = 0
            i = 0
            m = 0
            w = ""
            ' Empty input returns an empty string before the password is reduced, so in that case
            ' EncryptPassword is left unchanged.
            If TextToEncrypt = "" Then
                DeCrypt = ""
                Exit Function
            End If
            For n = 1 To Len(EncryptPassword)
                X = Asc(Mid(EncryptPassword, n, 1))
                i = i + X
            Next
            i = Int(i * 0.1 / 6)
            EncryptPassword = i
            m = 0
            For y = 1 To Len(TextToEncrypt)
                X = Asc(Mid(TextToEncrypt, y, 1))
                m = m + 1
                If m = 6 Then m = 0
                i = 0
                If m = 0 Then i = X + (EncryptPassword - 2)
                If m = 1 Then i = X - (EncryptPassword - 5)
                If m = 2 Then i = X + (EncryptPassword - 4)
                If m = 3 Then i = X - (EncryptPassword - 2)
                If m = 4 Then i = X + (EncryptPassword - 3)
                If m = 5 Then i = X - (EncryptPassword - 5)
                ' Continuing the Crypt example with key 16: 'M' (77) at m = 1 gives 77 - 11 - 1 =
                ' 65, which is 'A' again.
                i = i - m
                w = w & Chr(i)
            Next
            DeCrypt = w
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Function
    ''' <summary>
    ''' Checks the loaded registration globals against RegCode. It returns False when no code is
    ''' stored or when the code does not match.
    ''' </summary>
    Public Function ValidateSerialNumber() As Boolean
        If RegCode = "" Then
            ValidateSerialNumber = False
            Exit Function
        End If

        Dim str As Object
        ' Builds the first name, last name and email, upper-cased, with every space removed. The
        ' middle initial is not part of it.
        str = UCase(Replace(RegFname & UCase(RegLname) & UCase(RegeMail), " ", ""))
        ' Compares the text exactly with Crypt's output, so case matters. On a mismatch the
        ' function returns its default, False.
        If Crypt(str, "WebMail2Contact") = RegCode And RegCode <> "" Then
            ValidateSerialNumber = True
        End If
    End Function
    ''' <summary>
    ''' Loads the registration details and settings from the registry into module globals.
    ''' ValidateSerialNumber and CheckInGracePeriod read the values it loads.
    ''' </summary>
    Public Sub GetRegData()
        RegFname = CType(My.Computer.Registry.GetValue(RegistryRegKey, "FName", ""), String)
        RegMI = CType(My.Computer.Registry.GetValue(RegistryRegKey, "MI", ""), String)
        RegLname = CType(My.Computer.Registry.GetValue(RegistryRegKey, "LName", ""), String)
        RegeMail = CType(My.Computer.Registry.GetValue(RegistryRegKey, "Email", ""), String)
        RegCode = CType(My.Computer.Registry.GetValue(RegistryRegKey, "RegCode", ""), String)

        Dim DebugMode As String
        DebugMode = CType(My.Computer.Registry.GetValue(RegistrySettingsKey, "DebugMode", ""), String)
        ' A missing or "0" setting turns debug mode off and writes "0", so the value exists
        ' afterwards. Any other value turns debug mode on.
        If DebugMode = "" Or DebugMode = "0" Then
            InDebugMode = False
            My.Computer.Registry.SetValue(RegistrySettingsKey, "DebugMode", "0")
        Else
            InDebugMode = True
        End If
        ' Only whether DefaultsSet is non-empty matters, not its value.
        If My.Computer.Registry.GetValue(RegistryRegKey, "DefaultsSet", "") = "" Then
            DefaultsSet = False
        Else
            DefaultsSet = True
        End If
    End Sub
    Public Sub CheckInGracePeriod()
        ' This sub sets the swRegistered flag if the registration code was found
        ' to be valid when reading the reg code from the register.
        ' If the key wasn't found the SWExpired flag is set based on the number of days since the first install
        ' was made on this machine.

        Dim Key, Key2 As String
        ' The install date is kept encrypted in two registry locations. An empty value decrypts to
        ' an empty string.
        Key = DeCrypt(My.Computer.Registry.GetValue(RegistryRegKey, "WKID", ""), ConApp)
        Key2 = DeCrypt(My.Computer.Registry.GetValue(RegistryHiddenRegKey, "WKID", ""), ConApp)
        ' On first run neither copy exists, so today's date is encrypted and written to both, and
        ' the trial starts today. If only one copy is present, nothing is written, and the
        ' mismatch check below marks the trial expired.
        If Key = "" And Key2 = "" Then
            My.Computer.Registry.SetValue(RegistryRegKey, "WKID", Crypt(CStr(DateValue(Now)), ConApp))
            My.Computer.Registry.SetValue(RegistryHiddenRegKey, "WKID", Crypt(CStr(DateValue(Now)), ConApp))
            ' Key takes the plain date here because the encrypted copies were only just written.
            Key = DateValue(Now)
            Key2 = Key
        End If

        ' A stored code switches to registration checking, and the trial date is then not
        ' consulted.
        If RegCode <> "" Then
            ' False validates without rewriting the registry. If validation fails, the flags keep
            ' the values they already had.
            If ValidateRegistration(RegFname, RegMI, RegLname, RegeMail, RegCode, False) = True Then
                SWRegistered = True
                SWExpired = False
                TrialDaysLeft = 999
            End If
        Else
            SWRegistered = False
            If IsDate(Key) Then
                ' For example, an install date 10 days ago gives 14 - 10 = 4 days left, and one 16
                ' days ago gives -2.
                TrialDaysLeft = 14 - DateDiff(DateInterval.Day, DateValue(Key), DateValue(Now))

                ' On day 14 exactly the trial is still open, because 14 is not greater than 14.
                ' From day 15 on it is expired.
                If DateDiff(DateInterval.Day, DateValue(Key), DateValue(Now)) > 14 Then
                    SWExpired = True
                Else
                    ' Copies that differ, for example because one was edited or removed, mark the
                    ' trial expired.
                    If Key <> Key2 Then
                        SWExpired = True
                    Else
                        SWExpired = False
                    End If
                End If

            Else
                ' A value that does not decrypt to a date expires the trial.
                SWExpired = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Accepts a registration when Crypt, with CryptKey, of the first name, middle initial, last
    ''' name and email joined without separators equals the code. It can optionally save the details
    ''' and reload them.
    ''' </summary>
    Public Function ValidateRegistration(ByVal TBFname As String, ByVal TBMI As String, ByVal TBLName As String, ByVal TBEmail As String, ByVal TBRegCode As String, ByVal WriteRegData As Boolean) As Boolean
        ' The text is used exactly as entered, with no upper-casing or space removal, unlike in
        ' ValidateSerialNumber.
        If Crypt(TBFname & TBMI & TBLName & TBEmail, CryptKey) = TBRegCode Then
            If WriteRegData Then
                My.Computer.Registry.SetValue(RegistryRegKey, "FName", TBFname)
                My.Computer.Registry.SetValue(RegistryRegKey, "MI", TBMI)
                My.Computer.Registry.SetValue(RegistryRegKey, "LName", TBLName)
                My.Computer.Registry.SetValue(RegistryRegKey, "Email", TBEmail)
                My.Computer.Registry.SetValue(RegistryRegKey, "RegCode", TBRegCode)
                ' Reloading puts the values just saved into the Reg globals.
                GetRegData()
            End If
            ValidateRegistration = True
            ' A match clears SWExpired here, while SWRegistered is only ever set in
            ' CheckInGracePeriod.
            SWExpired = False
        Else
            ValidateRegistration = False
        End If

    End Function
End Module
