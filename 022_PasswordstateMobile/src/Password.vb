''' <summary>
''' Holds one stored credential for display. Each of the ten generic fields has a matching _Visible
''' flag and _Label, and the three sets are linked only by the number in their names, so adding or
''' renumbering a field means changing all three.
''' </summary>
Public Class Password

    ''' <summary>
    ''' An unset PasswordID reads 0, the same as any Integer that was never assigned.
    ''' </summary>
    Private _PasswordID As Integer
    ''' <summary>
    ''' The property exposes the field with no range check, so zero, negative and duplicate IDs are
    ''' all accepted. Two Password objects with the same PasswordID remain separate instances whose
    ''' other fields do not affect each other.
    ''' </summary>
    Public Property PasswordID() As Integer
        Get
            Return Me._PasswordID
        End Get
        Set(ByVal value As Integer)
            ' Assignment overwrites the field without raising any event or setting any flag, so
            ' afterwards a caller cannot tell a deliberate 0 from an ID that was never set.
            Me._PasswordID = value
        End Set
    End Property

    ''' <summary>
    ''' Title has no matching _Visible flag and no _Label, unlike UserName, Description and the
    ''' generic fields, so this class carries no per-record switch for it.
    ''' </summary>
    Private _Title As String
    ''' <summary>
    ''' As with every String property here, reading Title before it is assigned returns Nothing,
    ''' because the class declares no constructor and no field initializers.
    ''' </summary>
    Public Property Title() As String
        Get
            Return Me._Title
        End Get
        Set(ByVal value As String)
            Me._Title = value
        End Set
    End Property

    ''' <summary>
    ''' UserName pairs with UserName_Visible further down. The two are assigned and read separately,
    ''' so setting one never changes the other.
    ''' </summary>
    Private _UserName As String
    Public Property UserName() As String
        Get
            Return Me._UserName
        End Get
        Set(ByVal value As String)
            Me._UserName = value
        End Set
    End Property

    ''' <summary>
    ''' Description has a matching Description_Visible flag but no label property. Only the generic
    ''' fields carry caller-supplied display names.
    ''' </summary>
    Private _Description As String
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me._Description = value
        End Set
    End Property

    ''' <summary>
    ''' Every value is stored exactly as given, with no trimming, validation or encoding, so any
    ''' escaping for the page has to happen where the value is written out.
    ''' </summary>
    Private _GenericField1 As String
    ''' <summary>
    ''' GenericField1 is tied to GenericField1_Visible and GenericField1_Label only by the shared
    ''' number. For example, code that shows GenericField3 must itself read GenericField3_Visible
    ''' and GenericField3_Label, because the class never groups the three together.
    ''' </summary>
    Public Property GenericField1() As String
        Get
            Return Me._GenericField1
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing returns the field to its initial state, and a second assignment
            ' replaces the first. No earlier value is kept.
            Me._GenericField1 = value
        End Set
    End Property

    Private _GenericField2 As String
    Public Property GenericField2() As String
        Get
            Return Me._GenericField2
        End Get
        Set(ByVal value As String)
            Me._GenericField2 = value
        End Set
    End Property

    Private _GenericField3 As String
    Public Property GenericField3() As String
        Get
            Return Me._GenericField3
        End Get
        Set(ByVal value As String)
            Me._GenericField3 = value
        End Set
    End Property

    Private _GenericField4 As String
    Public Property GenericField4() As String
        Get
            Return Me._GenericField4
        End Get
        Set(ByVal value As String)
            Me._GenericField4 = value
        End Set
    End Property

    Private _GenericField5 As String
    Public Property GenericField5() As String
        Get
            Return Me._GenericField5
        End Get
        Set(ByVal value As String)
            Me._GenericField5 = value
        End Set
    End Property

    Private _GenericField6 As String
    ''' <summary>
    ''' The getter hands back the stored reference itself. .NET strings are immutable, so a caller
    ''' can read the value but can only change the field through the setter.
    ''' </summary>
    Public Property GenericField6() As String
        Get
            Return Me._GenericField6
        End Get
        Set(ByVal value As String)
            Me._GenericField6 = value
        End Set
    End Property

    Private _GenericField7 As String
    Public Property GenericField7() As String
        Get
            Return Me._GenericField7
        End Get
        Set(ByVal value As String)
            Me._GenericField7 = value
        End Set
    End Property

    Private _GenericField8 As String
    Public Property GenericField8() As String
        Get
            Return Me._GenericField8
        End Get
        Set(ByVal value As String)
            Me._GenericField8 = value
        End Set
    End Property

    Private _GenericField9 As String
    Public Property GenericField9() As String
        Get
            Return Me._GenericField9
        End Get
        Set(ByVal value As String)
            Me._GenericField9 = value
        End Set
    End Property

    Private _GenericField10 As String
    ''' <summary>
    ''' GenericField10 closes the numbered set. The class has no collection or indexer over the
    ''' generic fields, so code that handles all ten has to name each property in turn.
    ''' </summary>
    Public Property GenericField10() As String
        Get
            Return Me._GenericField10
        End Get
        Set(ByVal value As String)
            Me._GenericField10 = value
        End Set
    End Property

    ''' <summary>
    ''' Notes pairs with Notes_Visible. Nothing here limits the length or content of the text.
    ''' </summary>
    Private _Notes As String
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set(ByVal value As String)
            Me._Notes = value
        End Set
    End Property

    ''' <summary>
    ''' URL is plain text and is not checked to be a well-formed address.
    ''' </summary>
    Private _URL As String
    Public Property URL() As String
        Get
            Return Me._URL
        End Get
        Set(ByVal value As String)
            Me._URL = value
        End Set
    End Property

    ''' <summary>
    ''' AccountType is free text, and this class does not match it against any list of allowed
    ''' types. It has its own AccountType_Visible flag.
    ''' </summary>
    Private _AccountType As String
    Public Property AccountType() As String
        Get
            Return Me._AccountType
        End Get
        Set(ByVal value As String)
            Me._AccountType = value
        End Set
    End Property

    ''' <summary>
    ''' ImageFileName is only a string. This class neither checks that such a file exists nor builds
    ''' a path from it, and there is no _Visible flag for it.
    ''' </summary>
    Private _ImageFileName As String
    Public Property ImageFileName() As String
        Get
            Return Me._ImageFileName
        End Get
        Set(ByVal value As String)
            Me._ImageFileName = value
        End Set
    End Property

    ''' <summary>
    ''' The secret is held as an ordinary String for as long as this object lives, and no masking or
    ''' clearing happens in this class.
    ''' </summary>
    Private _Password As String
    ''' <summary>
    ''' The member shares its name with the class, which Visual Basic allows. Outside the class it
    ''' is reached through an instance, so item.Password means this secret text and not the type.
    ''' </summary>
    Public Property Password() As String
        Get
            Return Me._Password
        End Get
        Set(ByVal value As String)
            Me._Password = value
        End Set
    End Property

    ''' <summary>
    ''' ExpiryDate is text, not a date, so its format is whatever the caller supplied, and it is
    ''' never parsed or compared here.
    ''' </summary>
    Private _ExpiryDate As String
    ''' <summary>
    ''' Because the value is text, two ways of writing the same date are not equal strings. Sorting
    ''' by this property orders by characters, not by time.
    ''' </summary>
    Public Property ExpiryDate() As String
        Get
            Return Me._ExpiryDate
        End Get
        Set(ByVal value As String)
            Me._ExpiryDate = value
        End Set
    End Property

    ''' <summary>
    ''' The _Visible flags are strings rather than Boolean, so no set of allowed values is enforced.
    ''' An unset flag is Nothing, which differs from any text value a caller may test for.
    ''' </summary>
    Private _UserName_Visible As String
    ''' <summary>
    ''' The setter takes any string, so code that writes these flags and code that reads them must
    ''' agree on the exact text. A spelling or case the reader does not expect is treated however
    ''' the reader's own comparison decides.
    ''' </summary>
    Public Property UserName_Visible() As String
        Get
            Return Me._UserName_Visible
        End Get
        Set(ByVal value As String)
            Me._UserName_Visible = value
        End Set
    End Property

    Private _AccountType_Visible As String
    ''' <summary>
    ''' AccountType_Visible is independent of AccountType. A flag can be set for a field that is
    ''' Nothing, or left Nothing for a field that holds text.
    ''' </summary>
    Public Property AccountType_Visible() As String
        Get
            Return Me._AccountType_Visible
        End Get
        Set(ByVal value As String)
            Me._AccountType_Visible = value
        End Set
    End Property

    Private _Description_Visible As String
    Public Property Description_Visible() As String
        Get
            Return Me._Description_Visible
        End Get
        Set(ByVal value As String)
            Me._Description_Visible = value
        End Set
    End Property

    Private _GenericField1_Visible As String
    ''' <summary>
    ''' GenericField1_Visible relates to GenericField1 only by naming. The class does not consult
    ''' the flag when GenericField1 is read, so hiding happens, if at all, in the code that displays
    ''' the record.
    ''' </summary>
    Public Property GenericField1_Visible() As String
        Get
            Return Me._GenericField1_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField1_Visible = value
        End Set
    End Property

    Private _GenericField2_Visible As String
    Public Property GenericField2_Visible() As String
        Get
            Return Me._GenericField2_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField2_Visible = value
        End Set
    End Property

    Private _GenericField3_Visible As String
    Public Property GenericField3_Visible() As String
        Get
            Return Me._GenericField3_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField3_Visible = value
        End Set
    End Property

    Private _GenericField4_Visible As String
    Public Property GenericField4_Visible() As String
        Get
            Return Me._GenericField4_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField4_Visible = value
        End Set
    End Property

    Private _GenericField5_Visible As String
    Public Property GenericField5_Visible() As String
        Get
            Return Me._GenericField5_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField5_Visible = value
        End Set
    End Property

    Private _GenericField6_Visible As String
    ''' <summary>
    ''' Each numbered flag matches the generic field with the same number. Copying a block and
    ''' forgetting to change the number would point two flags at the same slot only in the caller's
    ''' logic, since here each one is simply a separate field.
    ''' </summary>
    Public Property GenericField6_Visible() As String
        Get
            Return Me._GenericField6_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField6_Visible = value
        End Set
    End Property

    Private _GenericField7_Visible As String
    Public Property GenericField7_Visible() As String
        Get
            Return Me._GenericField7_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField7_Visible = value
        End Set
    End Property

    Private _GenericField8_Visible As String
    Public Property GenericField8_Visible() As String
        Get
            Return Me._GenericField8_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField8_Visible = value
        End Set
    End Property

    Private _GenericField9_Visible As String
    Public Property GenericField9_Visible() As String
        Get
            Return Me._GenericField9_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField9_Visible = value
        End Set
    End Property

    Private _GenericField10_Visible As String
    Public Property GenericField10_Visible() As String
        Get
            Return Me._GenericField10_Visible
        End Get
        Set(ByVal value As String)
            Me._GenericField10_Visible = value
        End Set
    End Property

    Private _Notes_Visible As String
    Public Property Notes_Visible() As String
        Get
            Return Me._Notes_Visible
        End Get
        Set(ByVal value As String)
            Me._Notes_Visible = value
        End Set
    End Property

    Private _URL_Visible As String
    ''' <summary>
    ''' URL_Visible is separate from URL, so clearing or changing the flag leaves the address text
    ''' stored in the object.
    ''' </summary>
    Public Property URL_Visible() As String
        Get
            Return Me._URL_Visible
        End Get
        Set(ByVal value As String)
            Me._URL_Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Password_Visible is stored like the other flags, and this class never reads it, so nothing
    ''' here withholds Password when the flag is unset.
    ''' </summary>
    Private _Password_Visible As String
    Public Property Password_Visible() As String
        Get
            ' The getter returns whatever was last assigned, including Nothing when the flag was
            ' never set.
            Return Me._Password_Visible
        End Get
        Set(ByVal value As String)
            Me._Password_Visible = value
        End Set
    End Property

    Private _ExpiryDate_Visible As String
    ''' <summary>
    ''' ExpiryDate_Visible sits apart from ExpiryDate, so hiding the date in a view still leaves its
    ''' text held in the object.
    ''' </summary>
    Public Property ExpiryDate_Visible() As String
        Get
            Return Me._ExpiryDate_Visible
        End Get
        Set(ByVal value As String)
            Me._ExpiryDate_Visible = value
        End Set
    End Property

    ''' <summary>
    ''' GenericField1_Label to GenericField10_Label carry the names shown for the generic fields of
    ''' the same number. An unset label is Nothing, so a view needs its own fallback text.
    ''' </summary>
    Private _GenericField1_Label As String
    ''' <summary>
    ''' A label may be set while its field is Nothing, or the other way round. The class keeps no
    ''' rule that a label, its field and its flag are present together.
    ''' </summary>
    Public Property GenericField1_Label() As String
        Get
            Return Me._GenericField1_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField1_Label = value
        End Set
    End Property

    Private _GenericField2_Label As String
    Public Property GenericField2_Label() As String
        Get
            Return Me._GenericField2_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField2_Label = value
        End Set
    End Property

    Private _GenericField3_Label As String
    Public Property GenericField3_Label() As String
        Get
            Return Me._GenericField3_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField3_Label = value
        End Set
    End Property

    Private _GenericField4_Label As String
    Public Property GenericField4_Label() As String
        Get
            Return Me._GenericField4_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField4_Label = value
        End Set
    End Property

    Private _GenericField5_Label As String
    Public Property GenericField5_Label() As String
        Get
            Return Me._GenericField5_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField5_Label = value
        End Set
    End Property

    Private _GenericField6_Label As String
    ''' <summary>
    ''' Labels are stored per object, so two Password instances can give the same numbered field
    ''' different names.
    ''' </summary>
    Public Property GenericField6_Label() As String
        Get
            Return Me._GenericField6_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField6_Label = value
        End Set
    End Property

    Private _GenericField7_Label As String
    Public Property GenericField7_Label() As String
        Get
            Return Me._GenericField7_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField7_Label = value
        End Set
    End Property

    Private _GenericField8_Label As String
    Public Property GenericField8_Label() As String
        Get
            Return Me._GenericField8_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField8_Label = value
        End Set
    End Property

    Private _GenericField9_Label As String
    Public Property GenericField9_Label() As String
        Get
            Return Me._GenericField9_Label
        End Get
        Set(ByVal value As String)
            Me._GenericField9_Label = value
        End Set
    End Property

    Private _GenericField10_Label As String
    Public Property GenericField10_Label() As String
        Get
            Return Me._GenericField10_Label
        End Get
        Set(ByVal value As String)
            ' This is the last setter. The class defines no methods besides these accessors, so it
            ' only stores and returns values, and any loading, saving or rendering happens in
            ' other code.
            Me._GenericField10_Label = value
        End Set
    End Property

End Class
