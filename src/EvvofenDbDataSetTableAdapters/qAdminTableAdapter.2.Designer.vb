Option Strict Off
Option Explicit On

Namespace EvvofenDbDataSetTableAdapters
    
    Partial Public Class qAdminTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal admin_id As Global.System.Nullable(Of Integer),  _
                    ByVal admin_key As String,  _
                    ByVal admin_email As String,  _
                    ByVal admin_password As String,  _
                    ByVal admin_ip As String,  _
                    ByVal admin_port As Global.System.Nullable(Of Integer),  _
                    ByVal admin_smtp As String,  _
                    ByVal admin_state As Global.System.Nullable(Of Short),  _
                    ByVal admin_name As String,  _
                    ByVal admin_firstname As String,  _
                    ByVal admin_country As String,  _
                    ByVal admin_lastskin As Global.System.Nullable(Of Integer),  _
                    ByVal admin_localIp As String,  _
                    ByVal admin_userEmail As String,  _
                    ByVal admin_skype As Boolean,  _
                    ByVal admin_skypeName As String,  _
                    ByVal admin_smtpAuth As Boolean,  _
                    ByVal admin_smtpPort As Global.System.Nullable(Of Short),  _
                    ByVal admin_smtpSsl As Boolean,  _
                    ByVal admin_smtpUserName As String,  _
                    ByVal admin_smtpUserPw As String,  _
                    ByVal admin_captureAudioIndex As Global.System.Nullable(Of Short),  _
                    ByVal admin_captureVideoIndex As Global.System.Nullable(Of Short),  _
                    ByVal admin_company As String,  _
                    ByVal admin_flvServer As String,  _
                    ByVal admin_flvServerFtp As String,  _
                    ByVal admin_flvServerFtpLogin As String,  _
                    ByVal admin_flvServerFtpPw As String,  _
                    ByVal admin_ftpLogin As String,  _
                    ByVal admin_ftpPw As String,  _
                    ByVal admin_ftpUrl As String,  _
                    ByVal admin_language As String,  _
                    ByVal admin_pubA1 As String,  _
                    ByVal admin_pubA1S As Boolean,  _
                    ByVal admin_pubA2 As String,  _
                    ByVal admin_pubA2S As Boolean,  _
                    ByVal admin_pubA3 As String,  _
                    ByVal admin_pubA3S As Boolean,  _
                    ByVal admin_pubB1 As String,  _
                    ByVal admin_pubB1S As Boolean,  _
                    ByVal admin_pubB2 As String,  _
                    ByVal admin_pubB2S As Boolean,  _
                    ByVal admin_pubB3 As String,  _
                    ByVal admin_pubB3S As Boolean,  _
                    ByVal admin_pubI1 As String,  _
                    ByVal admin_pubI1S As Boolean,  _
                    ByVal admin_pubI2 As String,  _
                    ByVal admin_pubI2S As Boolean,  _
                    ByVal admin_pubI3 As String,  _
                    ByVal admin_pubI3S As Boolean,  _
                    ByVal admin_pubO1 As String,  _
                    ByVal admin_pubO1S As Boolean,  _
                    ByVal admin_pubO2 As String,  _
                    ByVal admin_pubO2S As Boolean,  _
                    ByVal admin_pubO3 As String,  _
                    ByVal admin_pubO3S As Boolean,  _
                    ByVal admin_pubV1 As String,  _
                    ByVal admin_pubV1S As Boolean,  _
                    ByVal admin_pubV2 As String,  _
                    ByVal admin_pubV2S As Boolean,  _
                    ByVal admin_pubV3 As String,  _
                    ByVal admin_pubV3S As Boolean,  _
                    ByVal admin_ftpLink As String,  _
                    ByVal admin_ftpFolder As String,  _
                    ByVal admin_ftpPort As Global.System.Nullable(Of Integer),  _
                    ByVal admin_ftpPassiveMode As Boolean,  _
                    ByVal Original_admin_id As Global.System.Nullable(Of Integer),  _
                    ByVal Original_admin_key As String,  _
                    ByVal Original_admin_email As String,  _
                    ByVal Original_admin_password As String,  _
                    ByVal Original_admin_ip As String,  _
                    ByVal Original_admin_port As Global.System.Nullable(Of Integer),  _
                    ByVal Original_admin_smtp As String,  _
                    ByVal Original_admin_state As Global.System.Nullable(Of Short),  _
                    ByVal Original_admin_name As String,  _
                    ByVal Original_admin_firstname As String,  _
                    ByVal Original_admin_country As String,  _
                    ByVal Original_admin_lastskin As Global.System.Nullable(Of Integer),  _
                    ByVal Original_admin_localIp As String,  _
                    ByVal Original_admin_userEmail As String,  _
                    ByVal Original_admin_skype As Boolean,  _
                    ByVal Original_admin_skypeName As String,  _
                    ByVal Original_admin_smtpAuth As Boolean,  _
                    ByVal Original_admin_smtpPort As Global.System.Nullable(Of Short),  _
                    ByVal Original_admin_smtpSsl As Boolean,  _
                    ByVal Original_admin_smtpUserName As String,  _
                    ByVal Original_admin_smtpUserPw As String,  _
                    ByVal Original_admin_captureAudioIndex As Global.System.Nullable(Of Short),  _
                    ByVal Original_admin_captureVideoIndex As Global.System.Nullable(Of Short),  _
                    ByVal Original_admin_company As String,  _
                    ByVal Original_admin_flvServer As String,  _
                    ByVal Original_admin_flvServerFtp As String,  _
                    ByVal Original_admin_flvServerFtpLogin As String,  _
                    ByVal Original_admin_flvServerFtpPw As String,  _
                    ByVal Original_admin_ftpLogin As String,  _
                    ByVal Original_admin_ftpPw As String,  _
                    ByVal Original_admin_ftpUrl As String,  _
                    ByVal Original_admin_language As String,  _
                    ByVal Original_admin_pubA1S As Boolean,  _
                    ByVal Original_admin_pubA2S As Boolean,  _
                    ByVal Original_admin_pubA3S As Boolean,  _
                    ByVal Original_admin_pubB1S As Boolean,  _
                    ByVal Original_admin_pubB2S As Boolean,  _
                    ByVal Original_admin_pubB3S As Boolean,  _
                    ByVal Original_admin_pubI1S As Boolean,  _
                    ByVal Original_admin_pubI2S As Boolean,  _
                    ByVal Original_admin_pubI3S As Boolean,  _
                    ByVal Original_admin_pubO1S As Boolean,  _
                    ByVal Original_admin_pubO2S As Boolean,  _
                    ByVal Original_admin_pubO3S As Boolean,  _
                    ByVal Original_admin_pubV1S As Boolean,  _
                    ByVal Original_admin_pubV2S As Boolean,  _
                    ByVal Original_admin_pubV3S As Boolean,  _
                    ByVal Original_admin_ftpLink As String,  _
                    ByVal Original_admin_ftpFolder As String,  _
                    ByVal Original_admin_ftpPort As Global.System.Nullable(Of Integer),  _
                    ByVal Original_admin_ftpPassiveMode As Boolean) As Integer
            If (admin_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(admin_id.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (admin_key Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(admin_key,String)
            End If
            If (admin_email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(admin_email,String)
            End If
            If (admin_password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(admin_password,String)
            End If
            If (admin_ip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(admin_ip,String)
            End If
            If (admin_port.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(admin_port.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (admin_smtp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(admin_smtp,String)
            End If
            If (admin_state.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(admin_state.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (admin_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(admin_name,String)
            End If
            If (admin_firstname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(admin_firstname,String)
            End If
            If (admin_country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(admin_country,String)
            End If
            If (admin_lastskin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(admin_lastskin.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (admin_localIp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(admin_localIp,String)
            End If
            If (admin_userEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(admin_userEmail,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(admin_skype,Boolean)
            If (admin_skypeName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(admin_skypeName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(admin_smtpAuth,Boolean)
            If (admin_smtpPort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(admin_smtpPort.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(admin_smtpSsl,Boolean)
            If (admin_smtpUserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(admin_smtpUserName,String)
            End If
            If (admin_smtpUserPw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(admin_smtpUserPw,String)
            End If
            If (admin_captureAudioIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(admin_captureAudioIndex.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (admin_captureVideoIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(admin_captureVideoIndex.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (admin_company Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(admin_company,String)
            End If
            If (admin_flvServer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(admin_flvServer,String)
            End If
            If (admin_flvServerFtp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(admin_flvServerFtp,String)
            End If
            If (admin_flvServerFtpLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(admin_flvServerFtpLogin,String)
            End If
            If (admin_flvServerFtpPw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(admin_flvServerFtpPw,String)
            End If
            If (admin_ftpLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(admin_ftpLogin,String)
            End If
            If (admin_ftpPw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(admin_ftpPw,String)
            End If
            If (admin_ftpUrl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(admin_ftpUrl,String)
            End If
            If (admin_language Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(admin_language,String)
            End If
            If (admin_pubA1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(admin_pubA1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(admin_pubA1S,Boolean)
            If (admin_pubA2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(admin_pubA2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(admin_pubA2S,Boolean)
            If (admin_pubA3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(admin_pubA3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(admin_pubA3S,Boolean)
            If (admin_pubB1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(admin_pubB1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(admin_pubB1S,Boolean)
            If (admin_pubB2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(admin_pubB2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(admin_pubB2S,Boolean)
            If (admin_pubB3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(admin_pubB3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(admin_pubB3S,Boolean)
            If (admin_pubI1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(admin_pubI1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(admin_pubI1S,Boolean)
            If (admin_pubI2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(admin_pubI2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(admin_pubI2S,Boolean)
            If (admin_pubI3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(admin_pubI3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(admin_pubI3S,Boolean)
            If (admin_pubO1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(admin_pubO1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(admin_pubO1S,Boolean)
            If (admin_pubO2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(admin_pubO2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(admin_pubO2S,Boolean)
            If (admin_pubO3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(admin_pubO3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(admin_pubO3S,Boolean)
            If (admin_pubV1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(admin_pubV1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(admin_pubV1S,Boolean)
            If (admin_pubV2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(admin_pubV2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(admin_pubV2S,Boolean)
            If (admin_pubV3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(admin_pubV3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(admin_pubV3S,Boolean)
            If (admin_ftpLink Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(admin_ftpLink,String)
            End If
            If (admin_ftpFolder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(admin_ftpFolder,String)
            End If
            If (admin_ftpPort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(admin_ftpPort.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(admin_ftpPassiveMode,Boolean)
            If (Original_admin_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_admin_id.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_admin_key Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_admin_key,String)
            End If
            If (Original_admin_email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_admin_email,String)
            End If
            If (Original_admin_password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_admin_password,String)
            End If
            If (Original_admin_ip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_admin_ip,String)
            End If
            If (Original_admin_port.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_admin_port.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_admin_smtp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_admin_smtp,String)
            End If
            If (Original_admin_state.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_admin_state.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_admin_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_admin_name,String)
            End If
            If (Original_admin_firstname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_admin_firstname,String)
            End If
            If (Original_admin_country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_admin_country,String)
            End If
            If (Original_admin_lastskin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_admin_lastskin.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_admin_localIp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_admin_localIp,String)
            End If
            If (Original_admin_userEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_admin_userEmail,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_admin_skype,Boolean)
            If (Original_admin_skypeName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_admin_skypeName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_admin_smtpAuth,Boolean)
            If (Original_admin_smtpPort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_admin_smtpPort.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_admin_smtpSsl,Boolean)
            If (Original_admin_smtpUserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_admin_smtpUserName,String)
            End If
            If (Original_admin_smtpUserPw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_admin_smtpUserPw,String)
            End If
            If (Original_admin_captureAudioIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_admin_captureAudioIndex.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_admin_captureVideoIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_admin_captureVideoIndex.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_admin_company Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_admin_company,String)
            End If
            If (Original_admin_flvServer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_admin_flvServer,String)
            End If
            If (Original_admin_flvServerFtp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_admin_flvServerFtp,String)
            End If
            If (Original_admin_flvServerFtpLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_admin_flvServerFtpLogin,String)
            End If
            If (Original_admin_flvServerFtpPw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_admin_flvServerFtpPw,String)
            End If
            If (Original_admin_ftpLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_admin_ftpLogin,String)
            End If
            If (Original_admin_ftpPw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_admin_ftpPw,String)
            End If
            If (Original_admin_ftpUrl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_admin_ftpUrl,String)
            End If
            If (Original_admin_language Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_admin_language,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_admin_pubA1S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_admin_pubA2S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_admin_pubA3S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_admin_pubB1S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_admin_pubB2S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_admin_pubB3S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_admin_pubI1S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_admin_pubI2S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_admin_pubI3S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_admin_pubO1S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_admin_pubO2S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_admin_pubO3S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_admin_pubV1S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_admin_pubV2S,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_admin_pubV3S,Boolean)
            If (Original_admin_ftpLink Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_admin_ftpLink,String)
            End If
            If (Original_admin_ftpFolder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_admin_ftpFolder,String)
            End If
            If (Original_admin_ftpPort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_admin_ftpPort.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_admin_ftpPassiveMode,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
