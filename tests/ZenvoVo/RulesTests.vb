' 001_ZenvoVo: the rules the recruiting jobs rest on, through the program's own table classes on a database made
' from schema.sql.
Imports BaseClasses
Imports BaseClasses.Data
Imports Xunit
Imports ZenvoVo.Business

Namespace ZenvoVoTests

    Public Class RulesTests

        ''' <summary>
        ''' xUnit builds a new instance for each test, so every Fact starts on a freshly rebuilt
        ''' database and no rows carry over between tests.
        ''' </summary>
        Public Sub New()
            TestDatabase.Fresh()
        End Sub

        ''' <summary>
        ''' Only name, email and password vary; every other column gets an empty string, and the
        ''' returned key is what later lookups compare against.
        ''' </summary>
        Private Shared Function NewApplicant(ByVal name As String, ByVal email As String, ByVal password As String) As KeyValue
            Return ApplicantTable.Instance.NewRecord("", name, email, password, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
        End Function

        <Fact>
        Public Sub SignInFindsTheApplicantOnlyByTheirEmailAndPassword()
            Dim id As KeyValue = NewApplicant("Sign In", "sign.in@example.com", "secret")
            Dim users As IUserIdentityTable = ApplicantTable.Instance
            Dim total As Integer
            Dim found As ArrayList = users.GetRecordList("sign.in@example.com", "secret", Nothing, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE, total)
            Assert.Single(found)
            Assert.Equal(id.ToString(), CType(found(0), IUserRecord).GetUserId())
            ' Same email but the password differs only in case, so the match must be
            ' case-sensitive and return nothing.
            Assert.Empty(users.GetRecordList("sign.in@example.com", "Secret", Nothing, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE, total))
            ' Right password with another email must also find nothing; both fields are required
            ' to match.
            Assert.Empty(users.GetRecordList("other@example.com", "secret", Nothing, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE, total))
        End Sub

        <Fact>
        Public Sub ApplicantIdentityKeysAreReadBackAndChildRowsFindTheirApplicant()
            Dim first As KeyValue = NewApplicant("Key One", "", "")
            Dim second As KeyValue = NewApplicant("Key Two", "", "")
            ' Two inserts must produce distinct keys.
            Assert.NotEqual(first.ToString(), second.ToString())
            ApplicantQualificationTable.Instance.NewRecord(second.ToString(), "Q1", "3", "ok")
            ' Finding the row by name rather than by key checks that the stored ID equals the key
            ' NewRecord returned.
            Dim r As ApplicantRecord = ApplicantTable.GetRecord("FullName = 'Key Two'")
            Assert.Equal(second.ToString(), r.GetID().ToString())
            ' The qualification row was given the second applicant's key, so filtering on it
            ' counts 1 and on the first applicant counts 0.
            Assert.Equal(1L, ApplicantQualificationTable.GetRecordCount("ID = " & second.ToString()))
            Assert.Equal(0L, ApplicantQualificationTable.GetRecordCount("ID = " & first.ToString()))
        End Sub

    End Class

End Namespace
