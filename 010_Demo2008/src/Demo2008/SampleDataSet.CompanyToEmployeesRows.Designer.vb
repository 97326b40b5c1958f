Namespace Demo2008
Partial Public Class SampleDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class CompanyRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address2() As String
            Get
                Try
                    Return CType(Me(Me.tableCompany.Address2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'Company' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCompany.Address2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PhoneNo() As String
            Get
                Try
                    Return CType(Me(Me.tableCompany.PhoneNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'Company' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCompany.PhoneNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FaxNo() As String
            Get
                Try
                    Return CType(Me(Me.tableCompany.FaxNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxNo' in table 'Company' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCompany.FaxNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableCompany.CompanyNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCompanyNameNull()
            Me(Me.tableCompany.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAbbreviationNull() As Boolean
            Return Me.IsNull(Me.tableCompany.AbbreviationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAbbreviationNull()
            Me(Me.tableCompany.AbbreviationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegionCodeNull() As Boolean
            Return Me.IsNull(Me.tableCompany.RegionCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegionCodeNull()
            Me(Me.tableCompany.RegionCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableCompany.ZipCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZipCodeNull()
            Me(Me.tableCompany.ZipCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Address1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress1Null()
            Me(Me.tableCompany.Address1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Address2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress2Null()
            Me(Me.tableCompany.Address2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNoNull() As Boolean
            Return Me.IsNull(Me.tableCompany.PhoneNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNoNull()
            Me(Me.tableCompany.PhoneNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFaxNoNull() As Boolean
            Return Me.IsNull(Me.tableCompany.FaxNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFaxNoNull()
            Me(Me.tableCompany.FaxNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CustomersRow
        Inherits Global.System.Data.DataRow

        Private tableCustomers As CustomersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomers = CType(Me.Table, CustomersDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Id() As Short
            Get
                Return CType(Me(Me.tableCustomers.IdColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCustomers.IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FirstName() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomers.FirstNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomers.FirstNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FamilyName() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomers.FamilyNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FamilyName' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomers.FamilyNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Gender() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomers.GenderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomers.GenderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ZipCode() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomers.ZipCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomers.ZipCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address1() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomers.Address1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomers.Address1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address2() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomers.Address2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomers.Address2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PhoneNo() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomers.PhoneNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomers.PhoneNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FaxNo() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomers.FaxNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxNo' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomers.FaxNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegistrationDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableCustomers.RegistrationDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationDate' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableCustomers.RegistrationDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomers.FirstNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFirstNameNull()
            Me(Me.tableCustomers.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFamilyNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomers.FamilyNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFamilyNameNull()
            Me(Me.tableCustomers.FamilyNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableCustomers.GenderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenderNull()
            Me(Me.tableCustomers.GenderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableCustomers.ZipCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZipCodeNull()
            Me(Me.tableCustomers.ZipCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableCustomers.Address1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress1Null()
            Me(Me.tableCustomers.Address1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableCustomers.Address2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress2Null()
            Me(Me.tableCustomers.Address2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNoNull() As Boolean
            Return Me.IsNull(Me.tableCustomers.PhoneNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNoNull()
            Me(Me.tableCustomers.PhoneNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFaxNoNull() As Boolean
            Return Me.IsNull(Me.tableCustomers.FaxNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFaxNoNull()
            Me(Me.tableCustomers.FaxNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegistrationDateNull() As Boolean
            Return Me.IsNull(Me.tableCustomers.RegistrationDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegistrationDateNull()
            Me(Me.tableCustomers.RegistrationDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class EmployeesRow
        Inherits Global.System.Data.DataRow

        Private tableEmployees As EmployeesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployees = CType(Me.Table, EmployeesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmployeeId() As Short
            Get
                Return CType(Me(Me.tableEmployees.EmployeeIdColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableEmployees.EmployeeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserName() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.UserNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.UserNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Initials() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.InitialsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Initials' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.InitialsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Gender() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.GenderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.GenderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Company() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.CompanyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.CompanyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Department() As Short
            Get
                Try
                    Return CType(Me(Me.tableEmployees.DepartmentColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Department' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableEmployees.DepartmentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmployedDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableEmployees.EmployedDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployedDate' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEmployees.EmployedDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Birthday() As Date
            Get
                Try
                    Return CType(Me(Me.tableEmployees.BirthdayColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birthday' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEmployees.BirthdayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ZipCode() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.ZipCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.ZipCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegionCode() As Short
            Get
                Try
                    Return CType(Me(Me.tableEmployees.RegionCodeColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegionCode' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableEmployees.RegionCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address1() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.Address1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.Address1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address2() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.Address2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.Address2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PhoneNo() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.PhoneNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.PhoneNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ExtNo() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.ExtNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtNo' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployees.ExtNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Photo() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableEmployees.PhotoColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Photo' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableEmployees.PhotoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.UserNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserNameNull()
            Me(Me.tableEmployees.UserNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInitialsNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.InitialsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInitialsNull()
            Me(Me.tableEmployees.InitialsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.GenderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenderNull()
            Me(Me.tableEmployees.GenderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCompanyNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.CompanyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCompanyNull()
            Me(Me.tableEmployees.CompanyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.DepartmentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDepartmentNull()
            Me(Me.tableEmployees.DepartmentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmployedDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.EmployedDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmployedDateNull()
            Me(Me.tableEmployees.EmployedDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBirthdayNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.BirthdayColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBirthdayNull()
            Me(Me.tableEmployees.BirthdayColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ZipCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZipCodeNull()
            Me(Me.tableEmployees.ZipCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegionCodeNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.RegionCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegionCodeNull()
            Me(Me.tableEmployees.RegionCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.Address1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress1Null()
            Me(Me.tableEmployees.Address1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.Address2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress2Null()
            Me(Me.tableEmployees.Address2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.PhoneNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNoNull()
            Me(Me.tableEmployees.PhoneNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExtNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ExtNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExtNoNull()
            Me(Me.tableEmployees.ExtNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhotoNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.PhotoColumn)
        End Function
    End Class

End Class
End Namespace
