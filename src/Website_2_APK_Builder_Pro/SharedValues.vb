Namespace Website_2_APK_Builder_Pro
''' <summary>
''' Values that the forms share.
''' </summary>
Module SharedValues
    ''' <summary>Base of the work folder, desktop\Ixdalin\Website 2 APK Builder Pro.</summary>
    Public desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
    ''' <summary>1 once activated, 0 otherwise.</summary>
    Public A2AFint As Integer
    ''' <summary>True while the ads template (data2.7z) is unpacked.</summary>
    Public AdsTemplateUnpacked As Boolean
    ''' <summary>True when a preset wheel is chosen, False for a wheel from a file.</summary>
    Public PresetWheel As Boolean
    Public Admob_Banner As Boolean
    Public ADMOB_Interstitial As Boolean
    Public ChosenPermissions As New List(Of String)
    Public PermissionBuilder As New Text.StringBuilder
    Public PermissionText As String = ""
    ''' <summary>True once the template has been rewritten for a build.</summary>
    Public progression As Boolean
    ''' <summary>Index 1 to 8: the manifest line of each box of the Permissions dialog.</summary>
    Public PermissionLines As String() = {"",
        "<uses-permission android:name=""android.permission.ACCESS_NETWORK_STATE""/>",
        "<uses-permission android:name=""android.permission.ACCESS_FINE_LOCATION""/>",
        "<uses-permission android:name=""android.permission.ACCESS_COARSE_LOCATION""/>",
        "<uses-permission android:name=""android.permission.CAMERA""/>",
        "<uses-permission android:name=""android.permission.RECORD_AUDIO""/>",
        "<uses-permission android:name=""android.permission.READ_EXTERNAL_STORAGE""/>",
        "<uses-permission android:name=""android.permission.WRITE_EXTERNAL_STORAGE""/>",
        "<uses-permission android:name=""android.permission.VIBRATE""/>"}

    ''' <summary>Index 1 to 8: the boxes of the Permissions dialog.</summary>
    Public ReadOnly Property PermissionBoxes As CheckBox()
        Get
            Return {Nothing, Permissions.CheckBox1, Permissions.CheckBox2, Permissions.CheckBox3, Permissions.CheckBox4,
                Permissions.CheckBox5, Permissions.CheckBox6, Permissions.CheckBox7, Permissions.CheckBox8}
        End Get
    End Property
End Module
End Namespace
