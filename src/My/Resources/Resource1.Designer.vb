Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Resource1
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '<summary>
        '  Возвращает кэшированный экземпляр ResourceManager, использованный этим классом.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ProjectSteel.Resource1", GetType(Resource1).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Перезаписывает свойство CurrentUICulture текущего потока для всех
        '  обращений к ресурсу с помощью этого класса ресурса strongly typed.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property _0_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0_09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000_Dvut_nesimm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000_Dvut_nesimm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000_Dvutavr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000_Dvutavr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000_hlp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000_hlp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000_Korob_schvell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000_Korob_schvell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000_Korob_Svarnoy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000_Korob_Svarnoy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000_param() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000_param", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000_Proizv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000_Proizv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000_Schvell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000_Schvell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _000000000000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_000000000000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _001_Dvut_razm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_001_Dvut_razm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _001_truba() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_001_truba", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _002_eskiz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002_eskiz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _002_Gc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002_Gc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _002_Ry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002_Ry", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _002_Schvell_razm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002_Schvell_razm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0030() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0030", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _004_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_004_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _004_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_004_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _004_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_004_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _005_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_005_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _006_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_006_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _006png_sh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_006png_sh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _007_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_007_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _007_eskiz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_007_eskiz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _008_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_008_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _009_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_009_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _01_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_01_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _01_16_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_01_16_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _01_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_01_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _01_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_01_png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _010_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_010_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _010_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_010_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _011_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_011_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _011_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_011_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _03_Dvut_nesimm_Razm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03_Dvut_nesimm_Razm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _04_Korob_Schvell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04_Korob_Schvell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _05_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _05_korob() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05_korob", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _32369() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32369", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_55", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _55_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_55_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_001_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_001_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_002_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_002_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_003_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_003_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_004_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_004_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_005_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_005_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_006_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_006_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_007", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_007_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_007_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_008() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_008", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_008_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_008_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_009() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_009", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_009_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_009_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_010_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_010_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_011_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_011_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _6_012_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_012_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Actions_document_save_as_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Actions_document_save_as_icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property art3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("art3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cloud_computing() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cloud_computing", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property email_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("email_icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property forward() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("forward", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property forward11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("forward11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property forward2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("forward2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property forward22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("forward22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ie_logo_PNG7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ie_logo_PNG7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property opened_folder_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("opened_folder_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png__1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png__1_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png__1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png__1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png102", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png104", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png105() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png105", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png106() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png106", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png107() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png107", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png108() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png108", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png114", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png115", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png116", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png117() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png117", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png118", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png119() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png119", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png122", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png123", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png124", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png125", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png126", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png127", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png129() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png129", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png131", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png132", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png133", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png134", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png135", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png136", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png137", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png138", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png139", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png140", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png141", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png142", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png143", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png144", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png145", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png146", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png147", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png148", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png149", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png151", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png152", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png153", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png154", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png155", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png156", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png157", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png158", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png159", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png161", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png163() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png163", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png164() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png164", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png165() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png165", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png166() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png166", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png167", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png168() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png168", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png169", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png170", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png171", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png172() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png172", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png173() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png173", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png174() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png174", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png175() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png175", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png176() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png176", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png177() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png177", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png178() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png178", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png179() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png179", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png180", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png181", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png182() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png182", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png183() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png183", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png184() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png184", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png185() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png185", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png186", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png187() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png187", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png188() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png188", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png189() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png189", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png190", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png191() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png191", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png192() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png192", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png193() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png193", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png194() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png194", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png195() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png195", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png196() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png196", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png197() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png197", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png198() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png198", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png199() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png199", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png202", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png203", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png204", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png205", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png206", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png207", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png208", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png209", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png212", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png213", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png214", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png215", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png216", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png217", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png218", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png219", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png220", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png221", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png222", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png223", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png224", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png225", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png226", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png227", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png228", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png229() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png229", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png230", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png231", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png232() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png232", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png233", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png234() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png234", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png235() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png235", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png236", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png237() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png237", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png238() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png238", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png239() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png239", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png241", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png242() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png242", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png243() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png243", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png244() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png244", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png245() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png245", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png246() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png246", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png247() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png247", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png248() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png248", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png249", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png251() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png251", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png252() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png252", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png253() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png253", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png254() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png254", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png255() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png255", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png257() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png257", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png258() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png258", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png259", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png260", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png263() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png263", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png264() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png264", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png265() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png265", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png266() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png266", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png267() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png267", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png268() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png268", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png269() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png269", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png270", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png271() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png271", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png272() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png272", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png273() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png273", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png55", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png56", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png57", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png58", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png59", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png60", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png61", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png62", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png63", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png65", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png66", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png67", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png68", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png69", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png70", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png73", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png74", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png76", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png77", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png78", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png79", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png80", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png81() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png81", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png82() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png82", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png83() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png83", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png84() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png84", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png85() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png85", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png86() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png86", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png87() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png87", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png89() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png89", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png91", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png92() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png92", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png93() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png93", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png94() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png94", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png95() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png95", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png97() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png97", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png98", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property png99() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("png99", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property qg5yxslrel_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qg5yxslrel_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property qiBAA6zLT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qiBAA6zLT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ris_08_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ris_08_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ris_08_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ris_08_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ris_08_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ris_08_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ris8_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ris8_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ris8_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ris8_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ris8_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ris8_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property rkfapayvodsuvpbretku() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rkfapayvodsuvpbretku", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sign_question_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sign_question_icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sign_question_icon2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sign_question_icon2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property synchronized() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("synchronized", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tray_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tray_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tray_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tray_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tray_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tray_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tray_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tray_04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_001_01() As String
            Get
                Return ResourceManager.GetString("txt_001_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_001_02() As String
            Get
                Return ResourceManager.GetString("txt_001_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_002_01() As String
            Get
                Return ResourceManager.GetString("txt_002_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_002_02() As String
            Get
                Return ResourceManager.GetString("txt_002_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_003_01() As String
            Get
                Return ResourceManager.GetString("txt_003_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_003_02() As String
            Get
                Return ResourceManager.GetString("txt_003_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_004_01() As String
            Get
                Return ResourceManager.GetString("txt_004_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_004_02() As String
            Get
                Return ResourceManager.GetString("txt_004_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_005_01() As String
            Get
                Return ResourceManager.GetString("txt_005_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_005_02() As String
            Get
                Return ResourceManager.GetString("txt_005_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_006_01() As String
            Get
                Return ResourceManager.GetString("txt_006_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_006_02() As String
            Get
                Return ResourceManager.GetString("txt_006_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_007_01() As String
            Get
                Return ResourceManager.GetString("txt_007_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_007_02() As String
            Get
                Return ResourceManager.GetString("txt_007_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_008_01() As String
            Get
                Return ResourceManager.GetString("txt_008_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_008_02() As String
            Get
                Return ResourceManager.GetString("txt_008_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_009_01() As String
            Get
                Return ResourceManager.GetString("txt_009_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_009_02() As String
            Get
                Return ResourceManager.GetString("txt_009_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_010_01() As String
            Get
                Return ResourceManager.GetString("txt_010_01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txt_010_02() As String
            Get
                Return ResourceManager.GetString("txt_010_02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Updater() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Updater", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property w512h5121371656097ie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w512h5121371656097ie", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wordpress_logo_128_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wordpress_logo_128_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wordpress_logo_1281() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("wordpress_logo_1281", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend Shared ReadOnly Property X_Shape_Free_PNG_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("X_Shape_Free_PNG_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property xbalkadvutar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xbalkadvutar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property znak_vop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("znak_vop", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
