' Two plain data classes hold one blog post and its comments in memory. Each property only reads
' or writes its private field, with no validation, trimming or conversion, so any value, including
' Nothing, is stored and returned as given. A BlogItem owns a list of BlogComments objects, which
' links each post to its comments. Callers fill these objects and read them back; nothing here
' does any input or output.
Imports System.Collections.Generic

Public Class BlogItem
    Private mAUTHOR As String
    Private mTITLE As String
    Private mBASENAME As String
    Private mSTATUS As String
    ''' <summary>
    ''' The comment, break and ping settings are Strings rather than Booleans, so whatever text the
    ''' caller supplies is kept word for word and the caller must decide what it means.
    ''' </summary>
    Private mALLOWCOMMENTS As String
    Private mCONVERTBREAKS As String
    Private mALLOWPINGS As String
    Private mPRIMARYCATEGORY As String
    Private mCATEGORY As String
    ''' <summary>
    ''' If BlogDATE is never set, this field keeps the Date type's default value, DateTime.MinValue,
    ''' instead of Nothing, so callers cannot tell an unset date from a real one by checking for
    ''' Nothing.
    ''' </summary>
    Private mDATE As Date
    Private mTAGS As String
    Private mBODY As String
    Private mEXTENDEDBODY As String
    Private mEXCERPT As String
    Private mKEYWORDS As String

    ''' <summary>
    ''' The list is created here so a new BlogItem starts with an empty list, never Nothing, and
    ''' callers can call Add on it without a check.
    ''' </summary>
    Private mcolComments As List(Of BlogComments) = New List(Of BlogComments)

    Public Property EXTENDEDBODY() As String
        Get
            Return mEXTENDEDBODY
        End Get
        Set(ByVal Value As String)
            mEXTENDEDBODY = Value
        End Set
    End Property

    Public Property EXCERPT() As String
        Get
            Return mEXCERPT
        End Get
        Set(ByVal Value As String)
            mEXCERPT = Value
        End Set
    End Property

    Public Property KEYWORDS() As String
        Get
            Return mKEYWORDS
        End Get
        Set(ByVal Value As String)
            mKEYWORDS = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the same list this item holds, so adding to or removing from that list
    ''' changes this post directly. The setter swaps in the caller's list without copying it, and
    ''' setting Nothing makes later reads return Nothing.
    ''' </summary>
    Public Property blogcomments() As List(Of BlogComments)
        Get
            Return mcolComments
        End Get
        Set(ByVal Value As List(Of BlogComments))
            mcolComments = Value
        End Set
    End Property
    Public Property AUTHOR() As String
        Get
            Return mAUTHOR
        End Get
        Set(ByVal Value As String)
            mAUTHOR = Value
        End Set
    End Property
    Public Property TITLE() As String
        Get
            Return mTITLE
        End Get
        Set(ByVal Value As String)
            mTITLE = Value
        End Set
    End Property
    Public Property BASENAME() As String
        Get
            Return mBASENAME
        End Get
        Set(ByVal Value As String)
            mBASENAME = Value
        End Set
    End Property
    Public Property STATUS() As String
        Get
            Return mSTATUS
        End Get
        Set(ByVal Value As String)
            mSTATUS = Value
        End Set
    End Property
    Public Property ALLOWCOMMENTS() As String
        Get
            Return mALLOWCOMMENTS
        End Get
        Set(ByVal Value As String)
            mALLOWCOMMENTS = Value
        End Set
    End Property
    Public Property CONVERTBREAKS() As String
        Get
            Return mCONVERTBREAKS
        End Get
        Set(ByVal Value As String)
            mCONVERTBREAKS = Value
        End Set
    End Property
    Public Property ALLOWPINGS() As String
        Get
            Return mALLOWPINGS
        End Get
        Set(ByVal Value As String)
            mALLOWPINGS = Value
        End Set
    End Property
    Public Property PRIMARYCATEGORY() As String
        Get
            Return mPRIMARYCATEGORY
        End Get
        Set(ByVal Value As String)
            mPRIMARYCATEGORY = Value
        End Set
    End Property
    Public Property CATEGORY() As String
        Get
            Return mCATEGORY
        End Get
        Set(ByVal Value As String)
            mCATEGORY = Value
        End Set
    End Property
    ''' <summary>
    ''' The property is named BlogDATE but uses the field mDATE, so code that searches for the field
    ''' name will not find the property name.
    ''' </summary>
    Public Property BlogDATE() As Date
        Get
            Return mDATE
        End Get
        Set(ByVal Value As Date)
            mDATE = Value
        End Set
    End Property
    Public Property TAGS() As String
        Get
            Return mTAGS
        End Get
        Set(ByVal Value As String)
            mTAGS = Value
        End Set
    End Property
    Public Property BODY() As String
        Get
            Return mBODY
        End Get
        Set(ByVal Value As String)
            mBODY = Value
        End Set
    End Property
End Class

''' <summary>
''' Each instance holds the fields of a single comment, even though the class name is plural; a
''' post's comments are kept as a List of these objects.
''' </summary>
Public Class BlogComments
    Private mCOMMENT As String
    Private mAUTHOR As String
    Private mEMAIL As String
    ''' <summary>
    ''' The address is stored as free text, and neither this property nor URL or EMAIL checks its
    ''' format.
    ''' </summary>
    Private mIP As String
    Private mURL As String
    Private mDATE As Date

    Public Property COMMENT() As String
        Get
            Return mCOMMENT
        End Get
        Set(ByVal Value As String)
            mCOMMENT = Value
        End Set
    End Property
    Public Property AUTHOR() As String
        Get
            Return mAUTHOR
        End Get
        Set(ByVal Value As String)
            mAUTHOR = Value
        End Set
    End Property
    Public Property EMAIL() As String
        Get
            Return mEMAIL
        End Get
        Set(ByVal Value As String)
            mEMAIL = Value
        End Set
    End Property
    Public Property IP() As String
        Get
            Return mIP
        End Get
        Set(ByVal Value As String)
            mIP = Value
        End Set
    End Property
    Public Property URL() As String
        Get
            Return mURL
        End Get
        Set(ByVal Value As String)
            mURL = Value
        End Set
    End Property
    ''' <summary>
    ''' As with BlogDATE, an unset CommentDATE reads back as DateTime.MinValue rather than Nothing.
    ''' </summary>
    Public Property CommentDATE() As Date
        Get
            Return mDATE
        End Get
        Set(ByVal Value As Date)
            mDATE = Value
        End Set
    End Property
End Class
