Option Strict Off
Option Explicit On

Namespace EvvofenDbDataSetTableAdapters
    
    Partial Public Class qAdminTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)>  _
        Public Overridable Overloads Function Insert(ByVal admin_id As Global.System.Nullable(Of Integer), ByVal admin_key As String, ByVal admin_email As String, ByVal admin_password As String, ByVal admin_ip As String, ByVal admin_port As Global.System.Nullable(Of Integer), ByVal admin_smtp As String, ByVal admin_state As Global.System.Nullable(Of Short), ByVal admin_name As String, ByVal admin_firstname As String, ByVal admin_country As String, ByVal admin_lastskin As Global.System.Nullable(Of Integer), ByVal admin_localIp As String, ByVal admin_userEmail As String, ByVal admin_skype As Boolean, ByVal admin_skypeName As String, ByVal admin_smtpAuth As Boolean, ByVal admin_smtpPort As Global.System.Nullable(Of Short), ByVal admin_smtpSsl As Boolean, ByVal admin_smtpUserName As String, ByVal admin_smtpUserPw As String, ByVal admin_captureAudioIndex As Global.System.Nullable(Of Short), ByVal admin_captureVideoIndex As Global.System.Nullable(Of Short), ByVal admin_company As String, ByVal admin_flvServer As String, ByVal admin_flvServerFtp As String, ByVal admin_flvServerFtpLogin As String, ByVal admin_flvServerFtpPw As String, ByVal admin_ftpLogin As String, ByVal admin_ftpPw As String, ByVal admin_ftpUrl As String, ByVal admin_language As String, ByVal admin_pubA1 As String, ByVal admin_pubA1S As Boolean, ByVal admin_pubA2 As String, ByVal admin_pubA2S As Boolean, ByVal admin_pubA3 As String, ByVal admin_pubA3S As Boolean, ByVal admin_pubB1 As String, ByVal admin_pubB1S As Boolean, ByVal admin_pubB2 As String, ByVal admin_pubB2S As Boolean, ByVal admin_pubB3 As String, ByVal admin_pubB3S As Boolean, ByVal admin_pubI1 As String, ByVal admin_pubI1S As Boolean, ByVal admin_pubI2 As String, ByVal admin_pubI2S As Boolean, ByVal admin_pubI3 As String, ByVal admin_pubI3S As Boolean, ByVal admin_pubO1 As String, ByVal admin_pubO1S As Boolean, ByVal admin_pubO2 As String, ByVal admin_pubO2S As Boolean, ByVal admin_pubO3 As String, ByVal admin_pubO3S As Boolean, ByVal admin_pubV1 As String, ByVal admin_pubV1S As Boolean, ByVal admin_pubV2 As String, ByVal admin_pubV2S As Boolean, ByVal admin_pubV3 As String, ByVal admin_pubV3S As Boolean, ByVal admin_ftpLink As String, ByVal admin_ftpFolder As String, ByVal admin_ftpPort As Global.System.Nullable(Of Integer), ByVal admin_ftpPassiveMode As Boolean) As Integer
            If (admin_id.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(admin_id.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (admin_key Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(admin_key,String)
            End If
            If (admin_email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(admin_email,String)
            End If
            If (admin_password Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(admin_password,String)
            End If
            If (admin_ip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(admin_ip,String)
            End If
            If (admin_port.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(admin_port.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (admin_smtp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(admin_smtp,String)
            End If
            If (admin_state.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(admin_state.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (admin_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(admin_name,String)
            End If
            If (admin_firstname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(admin_firstname,String)
            End If
            If (admin_country Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(admin_country,String)
            End If
            If (admin_lastskin.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(admin_lastskin.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (admin_localIp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(admin_localIp,String)
            End If
            If (admin_userEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(admin_userEmail,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(admin_skype,Boolean)
            If (admin_skypeName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(admin_skypeName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(admin_smtpAuth,Boolean)
            If (admin_smtpPort.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(admin_smtpPort.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(admin_smtpSsl,Boolean)
            If (admin_smtpUserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(admin_smtpUserName,String)
            End If
            If (admin_smtpUserPw Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(admin_smtpUserPw,String)
            End If
            If (admin_captureAudioIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(admin_captureAudioIndex.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (admin_captureVideoIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(admin_captureVideoIndex.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (admin_company Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(admin_company,String)
            End If
            If (admin_flvServer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(admin_flvServer,String)
            End If
            If (admin_flvServerFtp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(admin_flvServerFtp,String)
            End If
            If (admin_flvServerFtpLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(admin_flvServerFtpLogin,String)
            End If
            If (admin_flvServerFtpPw Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(admin_flvServerFtpPw,String)
            End If
            If (admin_ftpLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(admin_ftpLogin,String)
            End If
            If (admin_ftpPw Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(admin_ftpPw,String)
            End If
            If (admin_ftpUrl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(admin_ftpUrl,String)
            End If
            If (admin_language Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(admin_language,String)
            End If
            If (admin_pubA1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(admin_pubA1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(admin_pubA1S,Boolean)
            If (admin_pubA2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(admin_pubA2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(admin_pubA2S,Boolean)
            If (admin_pubA3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(admin_pubA3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(admin_pubA3S,Boolean)
            If (admin_pubB1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(admin_pubB1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(admin_pubB1S,Boolean)
            If (admin_pubB2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(admin_pubB2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(admin_pubB2S,Boolean)
            If (admin_pubB3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(admin_pubB3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(admin_pubB3S,Boolean)
            If (admin_pubI1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(admin_pubI1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(admin_pubI1S,Boolean)
            If (admin_pubI2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(admin_pubI2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(admin_pubI2S,Boolean)
            If (admin_pubI3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(admin_pubI3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(admin_pubI3S,Boolean)
            If (admin_pubO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(admin_pubO1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(admin_pubO1S,Boolean)
            If (admin_pubO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(admin_pubO2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(admin_pubO2S,Boolean)
            If (admin_pubO3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(admin_pubO3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(admin_pubO3S,Boolean)
            If (admin_pubV1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(admin_pubV1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(admin_pubV1S,Boolean)
            If (admin_pubV2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(admin_pubV2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(admin_pubV2S,Boolean)
            If (admin_pubV3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(admin_pubV3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(admin_pubV3S,Boolean)
            If (admin_ftpLink Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(admin_ftpLink,String)
            End If
            If (admin_ftpFolder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(admin_ftpFolder,String)
            End If
            If (admin_ftpPort.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(admin_ftpPort.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(admin_ftpPassiveMode,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
