Namespace My.Resources
    
    '''<summary>
    '''  Lớp resource kiểu được bắt buộc, dành cho việc tra cứu chuỗi đã được bản địa hóa, vv.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Trả về thể hiện ResourceManager được lưu trong bộ nhớ đệm mà lớp này sử dụng.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ImgLst.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Ghi đè thuộc tính CurrentUICulture của luồng hiện tại cho tất cả
        '''  các tra cứu tài nguyên bằng cách sử dụng lớp tài nguyên kiểu mạnh này.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AccPhoto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AccPhoto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BG_Reminder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG_Reminder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BG1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BG2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BG3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BG4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BG5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BG6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Border_Begin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Border_Begin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Border_Reminder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Border_Reminder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_1_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_1_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_11_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_11_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_12_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_12_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_13_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_13_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_14_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_14_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_18_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_18_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_18_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_18_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_18_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_18_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_19_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_19_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_19_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_19_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_19_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_19_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_19_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_19_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_2_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_2_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_20_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_20_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_20_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_20_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_20_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_20_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_20_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_20_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_21_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_21_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_21_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_21_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_21_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_21_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_21_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_21_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_22_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_22_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_22_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_22_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_22_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_22_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_22_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_22_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_23_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_23_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_23_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_23_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_23_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_23_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_23_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_23_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_24_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_24_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_24_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_24_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_24_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_24_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_24_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_24_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_25_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_25_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_25_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_25_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_25_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_25_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_25_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_25_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_26_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_26_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_26_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_26_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_26_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_26_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_27_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_27_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_27_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_27_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_27_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_27_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_27_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_27_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_28_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_28_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_28_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_28_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_28_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_28_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_29_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_29_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_29_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_29_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_3_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_3_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_30_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_30_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_30_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_30_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_31_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_31_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_32_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_32_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_32_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_32_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_32_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_32_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_33_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_33_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_34_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_34_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_35_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_35_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_36_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_36_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_37_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_37_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_38_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_38_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_39_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_39_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_4_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_4_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_4_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_4_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_40_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_40_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_41_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_41_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_41_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_41_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_41_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_41_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_42_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_42_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_42_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_42_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_42_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_42_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_43_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_43_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_43_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_43_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_43_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_43_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_44_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_44_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_44_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_44_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_44_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_44_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_45_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_45_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_45_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_45_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_45_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_45_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_46_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_46_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_46_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_46_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_46_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_46_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_46_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_46_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_47_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_47_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_47_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_47_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_47_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_47_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_5_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_5_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_5_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_5_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_6_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_6_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_6_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_6_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_6_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_6_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_7_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_7_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_7_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_7_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_7_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_7_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_7_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_7_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_8_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_8_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_8_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_8_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_8_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_8_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bt_8_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bt_8_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ColorPickerBG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ColorPickerBG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ContactPhoto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ContactPhoto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ContactsTitle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ContactsTitle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DBEmpty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DBEmpty", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Icon tương tự (Biểu tượng).
        '''</summary>
        Friend ReadOnly Property DD() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("DD", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Icon tương tự (Biểu tượng).
        '''</summary>
        Friend ReadOnly Property DDR() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("DDR", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DisSRButt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DisSRButt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_angel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_angel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_angry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_angry", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_biggrin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_biggrin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_blink() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_blink", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_broken_heart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_broken_heart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_confused() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_confused", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_confused2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_confused2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_cool() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_cool", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_cry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_cry", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_cry2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_cry2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_devil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_devil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_devil2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_devil2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_dizzy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_dizzy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_dontgetit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_dontgetit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_dry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_dry", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_embarassed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_embarassed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_fun() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_fun", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_happy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_happy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_heart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_heart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_hmm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_hmm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_huh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_huh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_innocent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_innocent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_kiss() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_kiss", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_laugh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_laugh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_mad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_mad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_shifty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_shifty", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_shiftyninja() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_shiftyninja", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_shocking() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_shocking", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_sick() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_sick", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_sigh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_sigh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_sleeping() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_sleeping", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_smile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_smile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_star() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_star", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_thumbs_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_thumbs_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_thumbs_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_thumbs_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_tongue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_tongue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_turned() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_turned", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_unsure() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_unsure", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_w00t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_w00t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_wacko() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_wacko", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_whistle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_whistle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_wilted_rose() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_wilted_rose", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_wink() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_wink", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emo_wub() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emo_wub", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EnaSRButt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EnaSRButt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GalleryTitle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GalleryTitle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HelpTitle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HelpTitle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dorvizo_rs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dorvizo_rs", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Loading() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Loading", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Mailer1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mailer1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Mailer2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mailer2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Mailer3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mailer3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PopupPrayer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PopupPrayer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PopupReminder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PopupReminder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Prayer1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Prayer1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RegTitle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RegTitle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ReminderTitle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ReminderTitle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RSSBalloon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RSSBalloon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Tra cứu tài nguyên đã được bản địa hóa dạng System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RSSTitle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RSSTitle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
