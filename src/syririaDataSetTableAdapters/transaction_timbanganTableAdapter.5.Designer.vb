Option Strict Off
Option Explicit On

Namespace syririaDataSetTableAdapters
    
    Partial Public Class transaction_timbanganTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal p1 As String, _
                    ByVal p2 As String, _
                    ByVal p3 As Global.System.Nullable(Of Integer), _
                    ByVal p4 As Global.System.Nullable(Of Integer), _
                    ByVal p5 As Global.System.Nullable(Of Integer), _
                    ByVal p6 As Global.System.Nullable(Of Integer), _
                    ByVal p7 As Global.System.Nullable(Of Date), _
                    ByVal p8 As Global.System.Nullable(Of Date), _
                    ByVal p9 As String, _
                    ByVal p10 As Global.System.Nullable(Of Integer), _
                    ByVal p11 As Global.System.Nullable(Of Integer), _
                    ByVal p12 As Global.System.Nullable(Of Date), _
                    ByVal p13 As Global.System.Nullable(Of Integer), _
                    ByVal p14 As Global.System.Nullable(Of Integer), _
                    ByVal p15 As String, _
                    ByVal p16 As String, _
                    ByVal p17 As Global.System.Nullable(Of Byte), _
                    ByVal p18 As Global.System.Nullable(Of Integer), _
                    ByVal p19 As Global.System.Nullable(Of Decimal), _
                    ByVal p20 As Global.System.Nullable(Of Decimal), _
                    ByVal p21 As Global.System.Nullable(Of Decimal), _
                    ByVal p22 As Global.System.Nullable(Of Decimal), _
                    ByVal p23 As String, _
                    ByVal p24 As String, _
                    ByVal p25 As Global.System.Nullable(Of Decimal), _
                    ByVal p26 As Global.System.Nullable(Of Decimal), _
                    ByVal p27 As Global.System.Nullable(Of Decimal), _
                    ByVal p28 As Global.System.Nullable(Of Decimal), _
                    ByVal p29 As Global.System.Nullable(Of Decimal), _
                    ByVal p30 As Global.System.Nullable(Of Decimal), _
                    ByVal p31 As Global.System.Nullable(Of Decimal), _
                    ByVal p32 As Global.System.Nullable(Of Decimal), _
                    ByVal p33 As Global.System.Nullable(Of Integer), _
                    ByVal p34 As Global.System.Nullable(Of Integer), _
                    ByVal p35 As Global.System.Nullable(Of Integer), _
                    ByVal p36 As Global.System.Nullable(Of Integer), _
                    ByVal p37 As Global.System.Nullable(Of Byte), _
                    ByVal p38 As String, _
                    ByVal p39 As Global.System.Nullable(Of Integer), _
                    ByVal p40 As Global.System.Nullable(Of Integer), _
                    ByVal p41 As Global.System.Nullable(Of Integer), _
                    ByVal p42 As Global.System.Nullable(Of Integer), _
                    ByVal p43 As Global.System.Nullable(Of Byte), _
                    ByVal p44 As Global.System.Nullable(Of Integer), _
                    ByVal p45 As Global.System.Nullable(Of Integer), _
                    ByVal p46 As Global.System.Nullable(Of Date), _
                    ByVal p47 As Global.System.Nullable(Of Integer), _
                    ByVal p48 As Global.System.Nullable(Of Date), _
                    ByVal p49 As Global.System.Nullable(Of Integer), _
                    ByVal p50 As Integer, _
                    ByVal p51 As String, _
                    ByVal p52 As Global.System.Nullable(Of Date), _
                    ByVal p53 As Global.System.Nullable(Of Date), _
                    ByVal p54 As Global.System.Nullable(Of Integer), _
                    ByVal p56 As Global.System.Nullable(Of Integer), _
                    ByVal p57 As Global.System.Nullable(Of Integer), _
                    ByVal p58 As Global.System.Nullable(Of Integer), _
                    ByVal p59 As String, _
                    ByVal p60 As Object, _
                    ByVal p61 As Object, _
                    ByVal p62 As Integer, _
                    ByVal p64 As String, _
                    ByVal p66 As String, _
                    ByVal p68 As Global.System.Nullable(Of Integer), _
                    ByVal p70 As Global.System.Nullable(Of Integer), _
                    ByVal p72 As Global.System.Nullable(Of Integer), _
                    ByVal p74 As Global.System.Nullable(Of Integer), _
                    ByVal p76 As Global.System.Nullable(Of Date), _
                    ByVal p78 As Global.System.Nullable(Of Date), _
                    ByVal p80 As String, _
                    ByVal p82 As Global.System.Nullable(Of Integer), _
                    ByVal p84 As Global.System.Nullable(Of Integer), _
                    ByVal p86 As Global.System.Nullable(Of Date), _
                    ByVal p88 As Global.System.Nullable(Of Integer), _
                    ByVal p90 As Global.System.Nullable(Of Integer), _
                    ByVal p92 As String, _
                    ByVal p94 As String, _
                    ByVal p96 As Global.System.Nullable(Of Byte), _
                    ByVal p98 As Global.System.Nullable(Of Integer), _
                    ByVal p100 As Global.System.Nullable(Of Decimal), _
                    ByVal p102 As Global.System.Nullable(Of Decimal), _
                    ByVal p104 As Global.System.Nullable(Of Decimal), _
                    ByVal p106 As Global.System.Nullable(Of Decimal), _
                    ByVal p108 As String, _
                    ByVal p110 As String, _
                    ByVal p112 As Global.System.Nullable(Of Decimal), _
                    ByVal p114 As Global.System.Nullable(Of Decimal), _
                    ByVal p116 As Global.System.Nullable(Of Decimal), _
                    ByVal p118 As Global.System.Nullable(Of Decimal), _
                    ByVal p120 As Global.System.Nullable(Of Decimal), _
                    ByVal p122 As Global.System.Nullable(Of Decimal), _
                    ByVal p124 As Global.System.Nullable(Of Decimal), _
                    ByVal p126 As Global.System.Nullable(Of Decimal), _
                    ByVal p128 As Global.System.Nullable(Of Integer), _
                    ByVal p130 As Global.System.Nullable(Of Integer), _
                    ByVal p132 As Global.System.Nullable(Of Integer), _
                    ByVal p134 As Global.System.Nullable(Of Integer), _
                    ByVal p136 As Global.System.Nullable(Of Byte), _
                    ByVal p138 As String, _
                    ByVal p140 As Global.System.Nullable(Of Integer), _
                    ByVal p142 As Global.System.Nullable(Of Integer), _
                    ByVal p144 As Global.System.Nullable(Of Integer), _
                    ByVal p146 As Global.System.Nullable(Of Integer), _
                    ByVal p148 As Global.System.Nullable(Of Byte), _
                    ByVal p150 As Global.System.Nullable(Of Integer), _
                    ByVal p152 As Global.System.Nullable(Of Integer), _
                    ByVal p154 As Global.System.Nullable(Of Date), _
                    ByVal p156 As Global.System.Nullable(Of Integer), _
                    ByVal p158 As Global.System.Nullable(Of Date), _
                    ByVal p160 As Global.System.Nullable(Of Integer), _
                    ByVal p161 As Integer, _
                    ByVal p163 As String, _
                    ByVal p165 As Global.System.Nullable(Of Date), _
                    ByVal p167 As Global.System.Nullable(Of Date), _
                    ByVal p169 As Global.System.Nullable(Of Integer), _
                    ByVal p170 As String, _
                    ByVal p172 As Global.System.Nullable(Of Integer), _
                    ByVal p174 As Global.System.Nullable(Of Integer), _
                    ByVal p176 As Global.System.Nullable(Of Integer), _
                    ByVal p178 As String, _
                    ByVal p180 As Object, _
                    ByVal p182 As Object) As Integer
            Return Me.Update(p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30, p31, p32, p33, p34, p35, p36, p37, p38, p39, p40, p41, p42, p43, p44, p45, p46, p47, p48, p49, p50, p51, p52, p53, p54, p170, p56, p57, p58, p59, p60, p61, p62, p64, p66, p68, p70, p72, p74, p76, p78, p80, p82, p84, p86, p88, p90, p92, p94, p96, p98, p100, p102, p104, p106, p108, p110, p112, p114, p116, p118, p120, p122, p124, p126, p128, p130, p132, p134, p136, p138, p140, p142, p144, p146, p148, p150, p152, p154, p156, p158, p160, p161, p163, p165, p167, p169, p170, p172, p174, p176, p178, p180, p182)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQueryrevisi( _
                    ByVal sendW As Global.System.Nullable(Of Integer),  _
                    ByVal brutoW As Global.System.Nullable(Of Integer),  _
                    ByVal taraW As Global.System.Nullable(Of Integer),  _
                    ByVal nettoW As Global.System.Nullable(Of Integer),  _
                    ByVal shrinkW As Global.System.Nullable(Of Integer),  _
                    ByVal driver As String,  _
                    ByVal status As Global.System.Nullable(Of Integer),  _
                    ByVal entryBy As String,  _
                    ByVal entryDate As Global.System.Nullable(Of Date),  _
                    ByVal note As String,  _
                    ByVal slip As String) As Integer
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(4)
            If (sendW.HasValue = true) Then
                command.Parameters(0).Value = CType(sendW.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (brutoW.HasValue = true) Then
                command.Parameters(1).Value = CType(brutoW.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (taraW.HasValue = true) Then
                command.Parameters(2).Value = CType(taraW.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (nettoW.HasValue = true) Then
                command.Parameters(3).Value = CType(nettoW.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (shrinkW.HasValue = true) Then
                command.Parameters(4).Value = CType(shrinkW.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (driver Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(driver,String)
            End If
            If (status.HasValue = true) Then
                command.Parameters(6).Value = CType(status.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (entryBy Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(entryBy,String)
            End If
            If (entryDate.HasValue = true) Then
                command.Parameters(8).Value = CType(entryDate.Value,Date)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (note Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(note,String)
            End If
            If (slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("slip")
            Else
                command.Parameters(10).Value = CType(slip,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQueryceksliprevisi(ByVal slip As String) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(5)
            If (slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("slip")
            Else
                command.Parameters(0).Value = CType(slip,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Transfer() As Integer
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(6)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function TransferTransactionTimbangan() As Integer
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(7)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateQuerysync(ByVal slip As String) As Integer
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(8)
            If (slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("slip")
            Else
                command.Parameters(0).Value = CType(slip,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
