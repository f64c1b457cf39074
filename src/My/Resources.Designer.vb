Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  The program's pictures. Each name reads one blank placeholder image from Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CoreGUI.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Private Function GetBitmap(ByVal name As String) As Global.System.Drawing.Bitmap
            Dim bytes = CType(ResourceManager.GetObject(name, resourceCulture), Byte())
            Return New Global.System.Drawing.Bitmap(New Global.System.IO.MemoryStream(bytes))
        End Function

        Friend ReadOnly Property APPlauncherglows() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("APPlauncherglows")
            End Get
        End Property

        Friend ReadOnly Property CobsWall() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("CobsWall")
            End Get
        End Property

        Friend ReadOnly Property GoodNetworkConnection() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("GoodNetworkConnection")
            End Get
        End Property

        Friend ReadOnly Property JalveviaTB() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("JalveviaTB")
            End Get
        End Property

        Friend ReadOnly Property LocalNetworkConnection() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("LocalNetworkConnection")
            End Get
        End Property

        Friend ReadOnly Property LocalNetworkConnection1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("LocalNetworkConnection1")
            End Get
        End Property

        Friend ReadOnly Property PrivTB() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("PrivTB")
            End Get
        End Property

        Friend ReadOnly Property UpdateIcon() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("UpdateIcon")
            End Get
        End Property

        Friend ReadOnly Property about() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("about")
            End Get
        End Property

        Friend ReadOnly Property activation() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("activation")
            End Get
        End Property

        Friend ReadOnly Property avmonbad() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("avmonbad")
            End Get
        End Property

        Friend ReadOnly Property avmongood() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("avmongood")
            End Get
        End Property

        Friend ReadOnly Property avmonundert() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("avmonundert")
            End Get
        End Property

        Friend ReadOnly Property backupicon() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("backupicon")
            End Get
        End Property

        Friend ReadOnly Property bat70() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("bat70")
            End Get
        End Property

        Friend ReadOnly Property batfull() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("batfull")
            End Get
        End Property

        Friend ReadOnly Property bathalf() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("bathalf")
            End Get
        End Property

        Friend ReadOnly Property batorange() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("batorange")
            End Get
        End Property

        Friend ReadOnly Property batprob2() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("batprob2")
            End Get
        End Property

        Friend ReadOnly Property batred() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("batred")
            End Get
        End Property

        Friend ReadOnly Property cguitranspa() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("cguitranspa")
            End Get
        End Property

        Friend ReadOnly Property cmd() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("cmd")
            End Get
        End Property

        Friend ReadOnly Property cmd3() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("cmd3")
            End Get
        End Property

        Friend ReadOnly Property colour25() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("colour25")
            End Get
        End Property

        Friend ReadOnly Property connectivity() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("connectivity")
            End Get
        End Property

        Friend ReadOnly Property controlpanelico() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("controlpanelico")
            End Get
        End Property

        Friend ReadOnly Property coregui() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("coregui")
            End Get
        End Property

        Friend ReadOnly Property coreguiicon() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("coreguiicon")
            End Get
        End Property

        Friend ReadOnly Property customisation1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("customisation1")
            End Get
        End Property

        Friend ReadOnly Property cwTB() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("cwTB")
            End Get
        End Property

        Friend ReadOnly Property cwTB1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("cwTB1")
            End Get
        End Property

        Friend ReadOnly Property debugwarning() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("debugwarning")
            End Get
        End Property

        Friend ReadOnly Property dedupeman() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("dedupeman")
            End Get
        End Property

        Friend ReadOnly Property deleteup() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("deleteup")
            End Get
        End Property

        Friend ReadOnly Property deskres32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("deskres32")
            End Get
        End Property

        Friend ReadOnly Property diagnostics() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("diagnostics")
            End Get
        End Property

        Friend ReadOnly Property dirq() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("dirq")
            End Get
        End Property

        Friend ReadOnly Property dispadpt() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("dispadpt")
            End Get
        End Property

        Friend ReadOnly Property display() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("display")
            End Get
        End Property

        Friend ReadOnly Property dockicons() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("dockicons")
            End Get
        End Property

        Friend ReadOnly Property down() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("down")
            End Get
        End Property

        Friend ReadOnly Property drivers() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("drivers")
            End Get
        End Property

        Friend ReadOnly Property extra_dependancies1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("extra_dependancies1")
            End Get
        End Property

        Friend ReadOnly Property fmgrv2() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("fmgrv2")
            End Get
        End Property

        Friend ReadOnly Property gear24() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("gear24")
            End Get
        End Property

        Friend ReadOnly Property gpuman() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("gpuman")
            End Get
        End Property

        Friend ReadOnly Property hyperVvm() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("hyperVvm")
            End Get
        End Property

        Friend ReadOnly Property iconframework() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("iconframework")
            End Get
        End Property

        Friend ReadOnly Property ilo32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("ilo32")
            End Get
        End Property

        Friend ReadOnly Property jalveviaTBpreview() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("jalveviaTBpreview")
            End Get
        End Property

        Friend ReadOnly Property netadapt() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("netadapt")
            End Get
        End Property

        Friend ReadOnly Property netcard() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("netcard")
            End Get
        End Property

        Friend ReadOnly Property netman() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("netman")
            End Get
        End Property

        Friend ReadOnly Property networkConnection() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("networkConnection")
            End Get
        End Property

        Friend ReadOnly Property newUser() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("newUser")
            End Get
        End Property

        Friend ReadOnly Property noentry() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("noentry")
            End Get
        End Property

        Friend ReadOnly Property packmangr() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("packmangr")
            End Get
        End Property

        Friend ReadOnly Property packmangrinst() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("packmangrinst")
            End Get
        End Property

        Friend ReadOnly Property pet300redone() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("pet300redone")
            End Get
        End Property

        Friend ReadOnly Property power() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("power")
            End Get
        End Property

        Friend ReadOnly Property pshell() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("pshell")
            End Get
        End Property

        Friend ReadOnly Property r730() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("r730")
            End Get
        End Property

        Friend ReadOnly Property r730_32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("r730_32")
            End Get
        End Property

        Friend ReadOnly Property rtr64() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("rtr64")
            End Get
        End Property

        Friend ReadOnly Property settings() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("settings")
            End Get
        End Property

        Friend ReadOnly Property spacer3210() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("spacer3210")
            End Get
        End Property

        Friend ReadOnly Property specs() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("specs")
            End Get
        End Property

        Friend ReadOnly Property storage() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("storage")
            End Get
        End Property

        Friend ReadOnly Property taskmgr() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("taskmgr")
            End Get
        End Property

        Friend ReadOnly Property taskmgr32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("taskmgr32")
            End Get
        End Property

        Friend ReadOnly Property update123() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("update123")
            End Get
        End Property

        Friend ReadOnly Property updates() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("updates")
            End Get
        End Property

        Friend ReadOnly Property votb() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("votb")
            End Get
        End Property

        Friend ReadOnly Property vrtb() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("vrtb")
            End Get
        End Property

        Friend ReadOnly Property vtb() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("vtb")
            End Get
        End Property

        Friend ReadOnly Property vtb600() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("vtb600")
            End Get
        End Property

        Friend ReadOnly Property windowsOSdrive() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("windowsOSdrive")
            End Get
        End Property

        Friend ReadOnly Property wine16() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("wine16")
            End Get
        End Property

        Friend ReadOnly Property wrsaico() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("wrsaico")
            End Get
        End Property

        Friend ReadOnly Property x3850x5() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("x3850x5")
            End Get
        End Property
    End Module
End Namespace
