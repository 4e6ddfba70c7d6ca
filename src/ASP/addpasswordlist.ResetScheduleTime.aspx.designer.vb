Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    '''<summary>
    '''__BuildControl__control234 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control234() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "22"

        ctrl.Value = "22"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control235 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control235() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "23"

        ctrl.Value = "23"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control236 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control236() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "24"

        ctrl.Value = "24"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control237 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control237() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "25"

        ctrl.Value = "25"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control238 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control238() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "26"

        ctrl.Value = "26"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control239 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control239() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "27"

        ctrl.Value = "27"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control240 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control240() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "28"

        ctrl.Value = "28"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control241 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control241() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "29"

        ctrl.Value = "29"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control242 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control242() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "30"

        ctrl.Value = "30"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control243 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control243() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "31"

        ctrl.Value = "31"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control244 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control244() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "32"

        ctrl.Value = "32"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control245 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control245() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "33"

        ctrl.Value = "33"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control246 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control246() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "34"

        ctrl.Value = "34"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control247 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control247() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "35"

        ctrl.Value = "35"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control248 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control248() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "36"

        ctrl.Value = "36"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control249 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control249() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "37"

        ctrl.Value = "37"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control250 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control250() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "38"

        ctrl.Value = "38"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control251 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control251() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "39"

        ctrl.Value = "39"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control252 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control252() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "40"

        ctrl.Value = "40"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control253 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control253() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "41"

        ctrl.Value = "41"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control254 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control254() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "42"

        ctrl.Value = "42"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control255 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control255() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "43"

        ctrl.Value = "43"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control256 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control256() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "44"

        ctrl.Value = "44"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control257 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control257() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "45"

        ctrl.Value = "45"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control258 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control258() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "46"

        ctrl.Value = "46"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control259 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "47"

        ctrl.Value = "47"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control260 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "48"

        ctrl.Value = "48"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control261 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control261() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "49"

        ctrl.Value = "49"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control262 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control262() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "50"

        ctrl.Value = "50"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control263 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "51"

        ctrl.Value = "51"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control264 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control264() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "52"

        ctrl.Value = "52"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control265 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "53"

        ctrl.Value = "53"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control266 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "54"

        ctrl.Value = "54"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control267 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control267() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "55"

        ctrl.Value = "55"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control268 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "56"

        ctrl.Value = "56"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control269 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control269() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "57"

        ctrl.Value = "57"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control270 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control270() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "58"

        ctrl.Value = "58"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control271 builds the instance of Telerik.Web.UI.RadComboBoxItem type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control271() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "59"

        ctrl.Value = "59"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control211 builds the instance of Telerik.Web.UI.RadComboBoxItemCollection type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control211(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control212

        __ctrl.Add(ctrl2)

        Dim ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control213

        __ctrl.Add(ctrl3)

        Dim ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control214

        __ctrl.Add(ctrl4)

        Dim ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control215

        __ctrl.Add(ctrl5)

        Dim ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control216

        __ctrl.Add(ctrl6)

        Dim ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control217

        __ctrl.Add(ctrl7)

        Dim ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control218

        __ctrl.Add(ctrl8)

        Dim ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control219

        __ctrl.Add(ctrl9)

        Dim ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control220

        __ctrl.Add(ctrl10)

        Dim ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control221

        __ctrl.Add(ctrl11)

        Dim ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control222

        __ctrl.Add(ctrl12)

        Dim ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control223

        __ctrl.Add(ctrl13)

        Dim ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control224

        __ctrl.Add(ctrl14)

        Dim ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control225

        __ctrl.Add(ctrl15)

        Dim ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control226

        __ctrl.Add(ctrl16)

        Dim ctrl17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control227

        __ctrl.Add(ctrl17)

        Dim ctrl18 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control228

        __ctrl.Add(ctrl18)

        Dim ctrl19 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control229

        __ctrl.Add(ctrl19)

        Dim ctrl20 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control230

        __ctrl.Add(ctrl20)

        Dim ctrl21 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control231

        __ctrl.Add(ctrl21)

        Dim ctrl22 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control232

        __ctrl.Add(ctrl22)

        Dim ctrl23 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control233

        __ctrl.Add(ctrl23)

        Dim ctrl24 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control234

        __ctrl.Add(ctrl24)

        Dim ctrl25 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control235

        __ctrl.Add(ctrl25)

        Dim ctrl26 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control236

        __ctrl.Add(ctrl26)

        Dim ctrl27 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control237

        __ctrl.Add(ctrl27)

        Dim ctrl28 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control238

        __ctrl.Add(ctrl28)

        Dim ctrl29 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control239

        __ctrl.Add(ctrl29)

        Dim ctrl30 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control240

        __ctrl.Add(ctrl30)

        Dim ctrl31 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control241

        __ctrl.Add(ctrl31)

        Dim ctrl32 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control242

        __ctrl.Add(ctrl32)

        Dim ctrl33 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control243

        __ctrl.Add(ctrl33)

        Dim ctrl34 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control244

        __ctrl.Add(ctrl34)

        Dim ctrl35 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control245

        __ctrl.Add(ctrl35)

        Dim ctrl36 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control246

        __ctrl.Add(ctrl36)

        Dim ctrl37 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control247

        __ctrl.Add(ctrl37)

        Dim ctrl38 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control248

        __ctrl.Add(ctrl38)

        Dim ctrl39 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control249

        __ctrl.Add(ctrl39)

        Dim ctrl40 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control250

        __ctrl.Add(ctrl40)

        Dim ctrl41 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control251

        __ctrl.Add(ctrl41)

        Dim ctrl42 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control252

        __ctrl.Add(ctrl42)

        Dim ctrl43 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control253

        __ctrl.Add(ctrl43)

        Dim ctrl44 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control254

        __ctrl.Add(ctrl44)

        Dim ctrl45 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control255

        __ctrl.Add(ctrl45)

        Dim ctrl46 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control256

        __ctrl.Add(ctrl46)

        Dim ctrl47 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control257

        __ctrl.Add(ctrl47)

        Dim ctrl48 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control258

        __ctrl.Add(ctrl48)

        Dim ctrl49 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control259

        __ctrl.Add(ctrl49)

        Dim ctrl50 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control260

        __ctrl.Add(ctrl50)

        Dim ctrl51 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control261

        __ctrl.Add(ctrl51)

        Dim ctrl52 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control262

        __ctrl.Add(ctrl52)

        Dim ctrl53 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control263

        __ctrl.Add(ctrl53)

        Dim ctrl54 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control264

        __ctrl.Add(ctrl54)

        Dim ctrl55 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control265

        __ctrl.Add(ctrl55)

        Dim ctrl56 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control266

        __ctrl.Add(ctrl56)

        Dim ctrl57 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control267

        __ctrl.Add(ctrl57)

        Dim ctrl58 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control268

        __ctrl.Add(ctrl58)

        Dim ctrl59 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control269

        __ctrl.Add(ctrl59)

        Dim ctrl60 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control270

        __ctrl.Add(ctrl60)

        Dim ctrl61 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control271

        __ctrl.Add(ctrl61)

    End Sub

    '''<summary>
    '''__BuildControlAG_MinuteRadComboBox builds the instance of Telerik.Web.UI.RadComboBox type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAG_MinuteRadComboBox() As Telerik.Web.UI.RadComboBox

        Dim ctrl As Telerik.Web.UI.RadComboBox

        ctrl = New Telerik.Web.UI.RadComboBox

        Me.AG_MinuteRadComboBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "AG_MinuteRadComboBox"

        ctrl.Skin = "Metro"

        ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.DropDownCssClass = "multipleRowsColumns"

        Me.__BuildControl__control211(ctrl.Items)

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlAddDaysToExpiryDate builds the instance of System.Web.UI.WebControls.TextBox type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAddDaysToExpiryDate() As System.Web.UI.WebControls.TextBox

        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.AddDaysToExpiryDate = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "AddDaysToExpiryDate"

        ctrl.Width = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.MaxLength = 255

        ctrl.Text = "90"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlDiv1 builds the instance of System.Web.UI.HtmlControls.HtmlGenericControl type.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDiv1() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.Div1 = ctrl

        ctrl.ID = "Div1"

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")

        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim ctrl2 As System.Web.UI.WebControls.Image = Me.__BuildControlAPR_Image

        parser.AddParsedSubObject(ctrl2)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim ctrl3 As System.Web.UI.WebControls.Label = Me.__BuildControlAPR_Label

        parser.AddParsedSubObject(ctrl3)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31291, 325, True))

        Dim ctrl4 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlEnablePasswordResetSchedule

        parser.AddParsedSubObject(ctrl4)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31616, 395, True))

        Dim ctrl5 As Telerik.Web.UI.RadComboBox = Me.__BuildControlAG_HourRadComboBox

        parser.AddParsedSubObject(ctrl5)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        &nbsp;Hour&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "))

        Dim ctrl6 As Telerik.Web.UI.RadComboBox = Me.__BuildControlAG_MinuteRadComboBox

        parser.AddParsedSubObject(ctrl6)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        &nbsp;Minute, and add "))

        Dim ctrl7 As System.Web.UI.WebControls.TextBox = Me.__BuildControlAddDaysToExpiryDate

        parser.AddParsedSubObject(ctrl7)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Days to the Expiry Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Return ctrl

    End Function

End Class
End Namespace
