Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ActiveDraw() As Boolean
            Get
                Return CType(Me("ActiveDraw"), Boolean)
            End Get
            Set
                Me("ActiveDraw") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ActiveDrawType() As String
            Get
                Return CType(Me("ActiveDrawType"), String)
            End Get
            Set
                Me("ActiveDrawType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property ActiveDrawWinners() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("ActiveDrawWinners"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("ActiveDrawWinners") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>No</string><string>No</string><string>No</string></ArrayOfString>")> _
        Public Property raffleReady() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("raffleReady"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("raffleReady") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property rafflePrizeChecked() As String
            Get
                Return CType(Me("rafflePrizeChecked"), String)
            End Get
            Set
                Me("rafflePrizeChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property raffleThemeChecked() As String
            Get
                Return CType(Me("raffleThemeChecked"), String)
            End Get
            Set
                Me("raffleThemeChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string><string>False</string><string>0</string><string>False</string><string>False</string><string>False</string><string>3</string><string>False</string><string>1</string><string>False</string><string>2</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property raffleSettings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("raffleSettings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("raffleSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property raffleTickets() As Integer
            Get
                Return CType(Me("raffleTickets"), Integer)
            End Get
            Set
                Me("raffleTickets") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property raffleTicketSeqs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("raffleTicketSeqs"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("raffleTicketSeqs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>No</string><string>No</string><string>No</string></ArrayOfString>")> _
        Public Property memberReady() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("memberReady"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("memberReady") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property memberPrizeChecked() As String
            Get
                Return CType(Me("memberPrizeChecked"), String)
            End Get
            Set
                Me("memberPrizeChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property memberThemeChecked() As String
            Get
                Return CType(Me("memberThemeChecked"), String)
            End Get
            Set
                Me("memberThemeChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string><string>False</string><string>0</string><string>False</string><string>False</string><string>False</string><string>3</string><string>False</string><string>1</string><string>False</string><string>2</string><string>False</string><string>False</string><string>False</string><string>0</string><string>Out Of Bounds</string><string></string></ArrayOfString>")> _
        Public Property memberSettings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("memberSettings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("memberSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>No</string><string>No</string><string>No</string></ArrayOfString>")> _
        Public Property reverseReady() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("reverseReady"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("reverseReady") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property reversePrizeChecked() As String
            Get
                Return CType(Me("reversePrizeChecked"), String)
            End Get
            Set
                Me("reversePrizeChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property reverseThemeChecked() As String
            Get
                Return CType(Me("reverseThemeChecked"), String)
            End Get
            Set
                Me("reverseThemeChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>True</string><string>False</string><string>0</string><string>False</string><string>False</string><string>False</string><string>3</string><string>100</string><string>False</string><string>False</string><string>1</string><string>False</string><string>False</string><string>2</string><string>False</string><string>False</string><string>False</string><string></string></ArrayOfString>")> _
        Public Property reverseSettings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("reverseSettings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("reverseSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property reverseTickets() As Integer
            Get
                Return CType(Me("reverseTickets"), Integer)
            End Get
            Set
                Me("reverseTickets") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property reverseTicketSeqs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("reverseTicketSeqs"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("reverseTicketSeqs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string><string>0</string></ArrayOfString>")> _
        Public Property reverseXtraWin() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("reverseXtraWin"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("reverseXtraWin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property reverseXtraPrize() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("reverseXtraPrize"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("reverseXtraPrize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property reverseXtraWinUsed() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("reverseXtraWinUsed"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("reverseXtraWinUsed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList1() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList1"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList2() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList2"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList3() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList3"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList4() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList4"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList5() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList5"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList6() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList6"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList7() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList7"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList8() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList8"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList9() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList9"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Empty</string></ArrayOfString>")> _
        Public Property setPrizeList10() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("setPrizeList10"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("setPrizeList10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoRaf1Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf1Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf1Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRaf1Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf1Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf1Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property autoRaf1Tickets() As Integer
            Get
                Return CType(Me("autoRaf1Tickets"), Integer)
            End Get
            Set
                Me("autoRaf1Tickets") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRaf1TicketSeqs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf1TicketSeqs"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf1TicketSeqs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoRaf2Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf2Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf2Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRaf2Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf2Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf2Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property autoRaf2Tickets() As Integer
            Get
                Return CType(Me("autoRaf2Tickets"), Integer)
            End Get
            Set
                Me("autoRaf2Tickets") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRaf2TicketSeqs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf2TicketSeqs"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf2TicketSeqs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoRaf3Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf3Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf3Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRaf3Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf3Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf3Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property autoRaf3Tickets() As Integer
            Get
                Return CType(Me("autoRaf3Tickets"), Integer)
            End Get
            Set
                Me("autoRaf3Tickets") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRaf3TicketSeqs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRaf3TicketSeqs"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRaf3TicketSeqs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoRev1Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev1Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev1Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev1Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev1Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev1Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property autoRev1Tickets() As Integer
            Get
                Return CType(Me("autoRev1Tickets"), Integer)
            End Get
            Set
                Me("autoRev1Tickets") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev1TicketSeqs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev1TicketSeqs"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev1TicketSeqs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev1Xtra() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev1Xtra"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev1Xtra") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoRev2Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev2Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev2Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev2Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev2Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev2Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property autoRev2Tickets() As Integer
            Get
                Return CType(Me("autoRev2Tickets"), Integer)
            End Get
            Set
                Me("autoRev2Tickets") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev2TicketSeqs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev2TicketSeqs"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev2TicketSeqs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev2Xtra() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev2Xtra"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev2Xtra") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoRev3Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev3Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev3Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev3Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev3Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev3Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property autoRev3Tickets() As Integer
            Get
                Return CType(Me("autoRev3Tickets"), Integer)
            End Get
            Set
                Me("autoRev3Tickets") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev3TicketSeqs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev3TicketSeqs"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev3TicketSeqs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoRev3Xtra() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoRev3Xtra"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoRev3Xtra") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoMem1Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoMem1Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoMem1Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoMem1Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoMem1Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoMem1Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoMem2Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoMem2Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoMem2Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoMem2Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoMem2Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoMem2Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>False</string><string>Empty</string><string>Invalid</string><string>Invalid</string><string>Invalid</string><string>0</string><string>0</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string><string>False</string></ArrayOfString>")> _
        Public Property autoMem3Details() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoMem3Details"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoMem3Details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property autoMem3Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("autoMem3Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("autoMem3Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ThemeDIYPath() As String
            Get
                Return CType(Me("ThemeDIYPath"), String)
            End Get
            Set
                Me("ThemeDIYPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ThemeAUSBack() As String
            Get
                Return CType(Me("ThemeAUSBack"), String)
            End Get
            Set
                Me("ThemeAUSBack") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ThemeBASBack() As String
            Get
                Return CType(Me("ThemeBASBack"), String)
            End Get
            Set
                Me("ThemeBASBack") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ThemeBOWBack() As String
            Get
                Return CType(Me("ThemeBOWBack"), String)
            End Get
            Set
                Me("ThemeBOWBack") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ThemeGOLBack() As String
            Get
                Return CType(Me("ThemeGOLBack"), String)
            End Get
            Set
                Me("ThemeGOLBack") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property ThemeHALRate() As Decimal
            Get
                Return CType(Me("ThemeHALRate"), Decimal)
            End Get
            Set
                Me("ThemeHALRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property ThemeRAIRate() As Decimal
            Get
                Return CType(Me("ThemeRAIRate"), Decimal)
            End Get
            Set
                Me("ThemeRAIRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property ThemeAUSRate() As Decimal
            Get
                Return CType(Me("ThemeAUSRate"), Decimal)
            End Get
            Set
                Me("ThemeAUSRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property ThemeBASRate() As Decimal
            Get
                Return CType(Me("ThemeBASRate"), Decimal)
            End Get
            Set
                Me("ThemeBASRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property ThemeBOWRate() As Decimal
            Get
                Return CType(Me("ThemeBOWRate"), Decimal)
            End Get
            Set
                Me("ThemeBOWRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property ThemeCHRRate() As Decimal
            Get
                Return CType(Me("ThemeCHRRate"), Decimal)
            End Get
            Set
                Me("ThemeCHRRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property ThemeGOLRate() As Decimal
            Get
                Return CType(Me("ThemeGOLRate"), Decimal)
            End Get
            Set
                Me("ThemeGOLRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property ThemeJAZRate() As Decimal
            Get
                Return CType(Me("ThemeJAZRate"), Decimal)
            End Get
            Set
                Me("ThemeJAZRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property ThemeSCIRate() As Decimal
            Get
                Return CType(Me("ThemeSCIRate"), Decimal)
            End Get
            Set
                Me("ThemeSCIRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property ThemeDIYRate() As Decimal
            Get
                Return CType(Me("ThemeDIYRate"), Decimal)
            End Get
            Set
                Me("ThemeDIYRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Welcome to Club Raffle</string></ArrayOfString>")> _
        Public Property advertText() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("advertText"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("advertText") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 26pt, style=Bold")> _
        Public Property advertFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("advertFont"), Global.System.Drawing.Font)
            End Get
            Set
                Me("advertFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Wheat")> _
        Public Property advertForeColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("advertForeColour"), Global.System.Drawing.Color)
            End Get
            Set
                Me("advertForeColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")> _
        Public Property advertBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("advertBackColour"), Global.System.Drawing.Color)
            End Get
            Set
                Me("advertBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property advertDelay() As Integer
            Get
                Return CType(Me("advertDelay"), Integer)
            End Get
            Set
                Me("advertDelay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property advertRaffleWin() As Integer
            Get
                Return CType(Me("advertRaffleWin"), Integer)
            End Get
            Set
                Me("advertRaffleWin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property advertMemberWin() As Integer
            Get
                Return CType(Me("advertMemberWin"), Integer)
            End Get
            Set
                Me("advertMemberWin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("200")> _
        Public Property sponsorWidth() As Integer
            Get
                Return CType(Me("sponsorWidth"), Integer)
            End Get
            Set
                Me("sponsorWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Left")> _
        Public Property sponsorPosition() As String
            Get
                Return CType(Me("sponsorPosition"), String)
            End Get
            Set
                Me("sponsorPosition") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property sponsorDirectory() As String
            Get
                Return CType(Me("sponsorDirectory"), String)
            End Get
            Set
                Me("sponsorDirectory") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property sponsorDelay() As Decimal
            Get
                Return CType(Me("sponsorDelay"), Decimal)
            End Get
            Set
                Me("sponsorDelay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Sequencial")> _
        Public Property sponsorSelection() As String
            Get
                Return CType(Me("sponsorSelection"), String)
            End Get
            Set
                Me("sponsorSelection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property welcomeImage() As String
            Get
                Return CType(Me("welcomeImage"), String)
            End Get
            Set
                Me("welcomeImage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")> _
        Public Property welcomeColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("welcomeColour"), Global.System.Drawing.Color)
            End Get
            Set
                Me("welcomeColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("60")> _
        Public Property welcomeSize() As Integer
            Get
                Return CType(Me("welcomeSize"), Integer)
            End Get
            Set
                Me("welcomeSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 18pt, style=Bold")> _
        Public Property drawnFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("drawnFont"), Global.System.Drawing.Font)
            End Get
            Set
                Me("drawnFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("LawnGreen")> _
        Public Property drawnForeColour1() As Global.System.Drawing.Color
            Get
                Return CType(Me("drawnForeColour1"), Global.System.Drawing.Color)
            End Get
            Set
                Me("drawnForeColour1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Gold")> _
        Public Property drawnForeColour2() As Global.System.Drawing.Color
            Get
                Return CType(Me("drawnForeColour2"), Global.System.Drawing.Color)
            End Get
            Set
                Me("drawnForeColour2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property crKey() As String
            Get
                Return CType(Me("crKey"), String)
            End Get
            Set
                Me("crKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property crRegister() As String
            Get
                Return CType(Me("crRegister"), String)
            End Get
            Set
                Me("crRegister") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property crFirstRun() As Boolean
            Get
                Return CType(Me("crFirstRun"), Boolean)
            End Get
            Set
                Me("crFirstRun") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property crRegCompany() As String
            Get
                Return CType(Me("crRegCompany"), String)
            End Get
            Set
                Me("crRegCompany") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property crRegCountry() As String
            Get
                Return CType(Me("crRegCountry"), String)
            End Get
            Set
                Me("crRegCountry") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property crRegEmail() As String
            Get
                Return CType(Me("crRegEmail"), String)
            End Get
            Set
                Me("crRegEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property crRegFName() As String
            Get
                Return CType(Me("crRegFName"), String)
            End Get
            Set
                Me("crRegFName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property crRegLname() As String
            Get
                Return CType(Me("crRegLname"), String)
            End Get
            Set
                Me("crRegLname") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property scrnSaverImage() As String
            Get
                Return CType(Me("scrnSaverImage"), String)
            End Get
            Set
                Me("scrnSaverImage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")> _
        Public Property scrnSaverColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("scrnSaverColour"), Global.System.Drawing.Color)
            End Get
            Set
                Me("scrnSaverColour") = value
            End Set
        End Property
    End Class
End Namespace
