' Holds one password list's column settings as plain auto-implemented properties, with no logic or
' validation. The properties cover visible and required flags for the fixed columns and ten
' numbered generic fields. Each generic field has a type, a generator ID and an encryption flag,
' and its label is kept in a separate block. Any property left unset keeps the language default,
' so Booleans read False, Integers 0 and Strings Nothing.
Imports System.ComponentModel.DataAnnotations
Imports System.Web.Http.ModelBinding

Public Class PasswordListColumnSettings

    ' Password List Columns Page
    Property CustomisationID As Integer

    ' Main Column Headings
    Property UserName_Visible As Boolean
    Property UserName_Required As Boolean
    Property Description_Visible As Boolean
    Property Description_Required As Boolean
    ' Generic Field1
    Property GenericField1_Visible As Boolean
    Property GenericField1_Required As Boolean
    ''' <summary>
    ''' FieldType and PasswordGeneratorID are free-form strings rather than enums or integers, so
    ''' any text is accepted here, and an unset one stays Nothing.
    ''' </summary>
    Property GenericField1_FieldType As String
    Property GenericField1_PasswordGeneratorID As String
    Property GenericField1_EncryptedField As Boolean
    ' Generic Field2
    Property GenericField2_Visible As Boolean
    Property GenericField2_Required As Boolean
    Property GenericField2_FieldType As String
    Property GenericField2_PasswordGeneratorID As String
    Property GenericField2_EncryptedField As Boolean
    ' Generic Field3
    Property GenericField3_Visible As Boolean
    Property GenericField3_Required As Boolean
    Property GenericField3_FieldType As String
    Property GenericField3_PasswordGeneratorID As String
    Property GenericField3_EncryptedField As Boolean
    ' Generic Field4
    Property GenericField4_Visible As Boolean
    Property GenericField4_Required As Boolean
    Property GenericField4_FieldType As String
    Property GenericField4_PasswordGeneratorID As String
    Property GenericField4_EncryptedField As Boolean
    ' Generic Field5
    Property GenericField5_Visible As Boolean
    Property GenericField5_Required As Boolean
    Property GenericField5_FieldType As String
    Property GenericField5_PasswordGeneratorID As String
    Property GenericField5_EncryptedField As Boolean
    ' Generic Field6
    Property GenericField6_Visible As Boolean
    Property GenericField6_Required As Boolean
    Property GenericField6_FieldType As String
    Property GenericField6_PasswordGeneratorID As String
    Property GenericField6_EncryptedField As Boolean
    ' Generic Field7
    Property GenericField7_Visible As Boolean
    Property GenericField7_Required As Boolean
    Property GenericField7_FieldType As String
    Property GenericField7_PasswordGeneratorID As String
    Property GenericField7_EncryptedField As Boolean
    ' Generic Field8
    Property GenericField8_Visible As Boolean
    Property GenericField8_Required As Boolean
    Property GenericField8_FieldType As String
    Property GenericField8_PasswordGeneratorID As String
    Property GenericField8_EncryptedField As Boolean
    ' Generic Field9
    Property GenericField9_Visible As Boolean
    Property GenericField9_Required As Boolean
    Property GenericField9_FieldType As String
    Property GenericField9_PasswordGeneratorID As String
    Property GenericField9_EncryptedField As Boolean
    ' Generic Field10
    Property GenericField10_Visible As Boolean
    Property GenericField10_Required As Boolean
    Property GenericField10_FieldType As String
    Property GenericField10_PasswordGeneratorID As String
    Property GenericField10_EncryptedField As Boolean

    ' Main Column Headings
    Property AccountType_Visible As Boolean
    Property AccountType_Required As Boolean
    Property URL_Visible As Boolean
    Property URL_Required As Boolean
    Property Password_Visible As Boolean
    Property Password_Required As Boolean
    ''' <summary>
    ''' PasswordStrength is the only fixed column with a Visible flag but no matching Required flag.
    ''' </summary>
    Property PasswordStrength_Visible As Boolean
    Property ExpiryDate_Visible As Boolean
    Property ExpiryDate_Required As Boolean
    Property Notes_Visible As Boolean
    Property Notes_Required As Boolean

    ' Generic Field Labels
    Property GenericField1_Label As String
    Property GenericField2_Label As String
    Property GenericField3_Label As String
    Property GenericField4_Label As String
    Property GenericField5_Label As String
    Property GenericField6_Label As String
    Property GenericField7_Label As String
    Property GenericField8_Label As String
    Property GenericField9_Label As String
    Property GenericField10_Label As String

    ''' <summary>
    ''' A second integer ID, declared after all the column settings, which reads 0 when it is never
    ''' assigned.
    ''' </summary>
    Property PasswordListID As Integer

End Class
