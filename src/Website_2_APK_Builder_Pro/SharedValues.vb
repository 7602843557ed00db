Namespace Website_2_APK_Builder_Pro
''' <summary>
''' Values that the forms share. Where the code knows one value under two names, the second name
''' is a property that stands for the first.
''' </summary>
Module SharedValues
    ''' <summary>Base of the work folder, desktop\Ixdalin\Website 2 APK Builder Pro.</summary>
    Public desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
    ''' <summary>1 once activated, 0 otherwise.</summary>
    Public A2AFint As Integer
    ''' <summary>True while the ads template (data2.7z) is unpacked.</summary>
    Public A2AFbool As Boolean
    ''' <summary>True when a preset wheel is chosen, False for a wheel from a file.</summary>
    Public WheelB As Boolean
    Public Admob_Banner As Boolean
    Public ADMOB_Interstitial As Boolean
    Public A2AFcollection As New List(Of String)
    Public A2AFstringBuilder As New Text.StringBuilder
    Public A2AFstring As String = ""
    ''' <summary>True once the template has been rewritten for a build.</summary>
    Public progression As Boolean
    ''' <summary>Index 1 to 8: the manifest line of each box of the Permissions dialog.</summary>
    Public A2AFcollection2 As String() = {"",
        "<uses-permission android:name=""android.permission.ACCESS_NETWORK_STATE""/>",
        "<uses-permission android:name=""android.permission.ACCESS_FINE_LOCATION""/>",
        "<uses-permission android:name=""android.permission.ACCESS_COARSE_LOCATION""/>",
        "<uses-permission android:name=""android.permission.CAMERA""/>",
        "<uses-permission android:name=""android.permission.RECORD_AUDIO""/>",
        "<uses-permission android:name=""android.permission.READ_EXTERNAL_STORAGE""/>",
        "<uses-permission android:name=""android.permission.WRITE_EXTERNAL_STORAGE""/>",
        "<uses-permission android:name=""android.permission.VIBRATE""/>"}

    ''' <summary>Index 1 to 8: the boxes of the Permissions dialog.</summary>
    Public ReadOnly Property A2AFcollection1 As CheckBox()
        Get
            Return {Nothing, Permissions.CheckBox1, Permissions.CheckBox2, Permissions.CheckBox3, Permissions.CheckBox4,
                Permissions.CheckBox5, Permissions.CheckBox6, Permissions.CheckBox7, Permissions.CheckBox8}
        End Get
    End Property

    Public ReadOnly Property startpath As String
        Get
            Return desktop
        End Get
    End Property

    Public ReadOnly Property wheel As Boolean
        Get
            Return WheelB
        End Get
    End Property

    Public ReadOnly Property where As Boolean
        Get
            Return Admob_Banner
        End Get
    End Property

    Public ReadOnly Property setint As Boolean
        Get
            Return ADMOB_Interstitial
        End Get
    End Property

    Public ReadOnly Property cPermArray As CheckBox()
        Get
            Return A2AFcollection1
        End Get
    End Property

    Public ReadOnly Property carray As String()
        Get
            Return A2AFcollection2
        End Get
    End Property

    Public ReadOnly Property PvRestricted As List(Of String)
        Get
            Return A2AFcollection
        End Get
    End Property

    Public ReadOnly Property sb As Text.StringBuilder
        Get
            Return A2AFstringBuilder
        End Get
    End Property

    Public Property echeck As String
        Get
            Return A2AFstring
        End Get
        Set(value As String)
            A2AFstring = value
        End Set
    End Property
End Module
End Namespace
