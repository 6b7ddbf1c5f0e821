Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EvreBex.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property A101_m56() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("A101_m56", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property A101_m56_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A101_m56_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A101_m56_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A101_m56_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A101_m56_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A101_m56_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A101_m56_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A101_m56_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A12_T32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("A12_T32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property A12_T32_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A12_T32_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A12_T32_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A12_T32_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A12_T32_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A12_T32_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A12_T32_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A12_T32_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A13_T34_hvy_BF() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("A13_T34_hvy_BF", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property A13_T34_hvy_BF_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A13_T34_hvy_BF_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A13_T34_hvy_BF_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A13_T34_hvy_BF_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A13_T34_hvy_BF_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A13_T34_hvy_BF_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A13_T34_hvy_BF_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A13_T34_hvy_BF_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A45_M6A2E1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("A45_M6A2E1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property A45_M6A2E1_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A45_M6A2E1_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A45_M6A2E1_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A45_M6A2E1_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A45_M6A2E1_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A45_M6A2E1_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A45_M6A2E1_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A45_M6A2E1_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Avatar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Avatar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Brand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Brand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Ch19_121_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ch19_121_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Ch19_121_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ch19_121_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Ch19_121_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ch19_121_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Ch19_121_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ch19_121_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Ch19_121B() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Ch19_121B", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property F11_Renault_G1R() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("F11_Renault_G1R", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property F11_Renault_G1R_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F11_Renault_G1R_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F11_Renault_G1R_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F11_Renault_G1R_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F11_Renault_G1R_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F11_Renault_G1R_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F11_Renault_G1R_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F11_Renault_G1R_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F16_AMX_13_75() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("F16_AMX_13_75", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property F16_AMX_13_75_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F16_AMX_13_75_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F16_AMX_13_75_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F16_AMX_13_75_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F16_AMX_13_75_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F16_AMX_13_75_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F16_AMX_13_75_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F16_AMX_13_75_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F97_ELC_EVEN_90() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("F97_ELC_EVEN_90", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property F97_ELC_EVEN_90_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F97_ELC_EVEN_90_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F97_ELC_EVEN_90_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F97_ELC_EVEN_90_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F97_ELC_EVEN_90_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F97_ELC_EVEN_90_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property F97_ELC_EVEN_90_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F97_ELC_EVEN_90_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G114_Rheinmetall_Skorpian() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("G114_Rheinmetall_Skorpian", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property G114_Rheinmetall_Skorpian_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G114_Rheinmetall_Skorpian_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G114_Rheinmetall_Skorpian_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G114_Rheinmetall_Skorpian_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G114_Rheinmetall_Skorpian_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G114_Rheinmetall_Skorpian_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G114_Rheinmetall_Skorpian_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G114_Rheinmetall_Skorpian_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G136_Tiger_131() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("G136_Tiger_131", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property G137_PzVI_Tiger_217_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G137_PzVI_Tiger_217_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G137_PzVI_Tiger_217_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G137_PzVI_Tiger_217_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G137_PzVI_Tiger_217_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G137_PzVI_Tiger_217_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G137_PzVI_Tiger_217_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G137_PzVI_Tiger_217_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G26_VK1602() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("G26_VK1602", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property G26_VK1602_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G26_VK1602_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G26_VK1602_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G26_VK1602_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G26_VK1602_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G26_VK1602_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G26_VK1602_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G26_VK1602_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G65_JagdTiger_SdKfz_185() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("G65_JagdTiger_SdKfz_185", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property G65_JagdTiger_SdKfz_185_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G65_JagdTiger_SdKfz_185_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G65_JagdTiger_SdKfz_185_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G65_JagdTiger_SdKfz_185_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G65_JagdTiger_SdKfz_185_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G65_JagdTiger_SdKfz_185_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G65_JagdTiger_SdKfz_185_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G65_JagdTiger_SdKfz_185_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G66_VK2801() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("G66_VK2801", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property G66_VK2801_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G66_VK2801_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G66_VK2801_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G66_VK2801_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G66_VK2801_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G66_VK2801_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G66_VK2801_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G66_VK2801_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G89_Leopard1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("G89_Leopard1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property G89_Leopard1_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G89_Leopard1_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G89_Leopard1_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G89_Leopard1_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G89_Leopard1_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G89_Leopard1_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G89_Leopard1_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G89_Leopard1_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G96_VK3002M() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("G96_VK3002M", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property G96_VK3002M_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G96_VK3002M_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G96_VK3002M_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G96_VK3002M_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G96_VK3002M_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G96_VK3002M_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property G96_VK3002M_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G96_VK3002M_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GB83_FV4005() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GB83_FV4005", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property GB83_FV4005_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GB83_FV4005_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GB83_FV4005_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GB83_FV4005_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GB83_FV4005_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GB83_FV4005_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GB83_FV4005_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GB83_FV4005_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property It13_Progetto_M35_mod_46() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("It13_Progetto_M35_mod_46", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property It13_Progetto_M35_mod_46_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("It13_Progetto_M35_mod_46_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property It13_Progetto_M35_mod_46_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("It13_Progetto_M35_mod_46_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property It13_Progetto_M35_mod_46_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("It13_Progetto_M35_mod_46_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property It13_Progetto_M35_mod_46_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("It13_Progetto_M35_mod_46_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Preview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preview", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S22_Strv_S1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("S22_Strv_S1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property S22_Strv_S1_Front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S22_Strv_S1_Front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S22_Strv_S1_Heck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S22_Strv_S1_Heck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S22_Strv_S1_Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S22_Strv_S1_Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S22_Strv_S1_Rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S22_Strv_S1_Rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
