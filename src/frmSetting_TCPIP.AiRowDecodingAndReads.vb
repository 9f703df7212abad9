' Reads 16-bit PLC registers over Modbus TCP and turns them into the enable, disable and inverse
' display of a settings form. Each read value that comes back negative is shifted into the 0–65535
' range. The value is then either stored in the shared lists _inputValues and _allowedValues, or
' turned into a bit string that colours one row of 16 panels and labels.
' ColorAnalizLableForEnOrDisOrInv does the read and passes both bit strings on to
' setColorAndLabel. AnalizePer16BitsForAI takes a value it is given and paints one of seven
' analog-input rows itself. radioButom clears the form's radio buttons.
Partial Public Class frmSetting_TCPIP
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Paints one analog-input row from a register value: each "1" bit turns its panel green with
   ''' "Enable", and each "0" bit turns it silver with "DISABLE". NumberOfLine 0 to 6 picks which of
   ''' the seven rows is drawn.
   ''' </summary>
   Public Sub AnalizePer16BitsForAI(ByVal ValueForEN_And_DIS As Integer, ByVal NumberOfLine As Integer) ' dùng cho trường hợp analog in
      ' Panels are listed from the highest name down, so index 0 is the last panel of the row.
      ' Each row array holds 16 panels, and rows follow on in blocks of 16 names (800–815, 816–831
      ' and so on up to 911).
      Dim MyValueRc1 As Panel() = {Me.Panel815, Me.Panel814, Me.Panel813, Me.Panel812, Me.Panel811, Me.Panel810, Me.Panel809, Me.Panel808, _
                                Me.Panel807, Me.Panel806, Me.Panel805, Me.Panel804, Me.Panel803, Me.Panel802, Me.Panel801, Me.Panel800}
      Dim MyValueRc2 As Panel() = {Me.Panel831, Me.Panel830, Me.Panel829, Me.Panel828, Me.Panel827, Me.Panel826, Me.Panel825, Me.Panel824, _
                               Me.Panel823, Me.Panel822, Me.Panel821, Me.Panel820, Me.Panel819, Me.Panel818, Me.Panel817, Me.Panel816}
      Dim MyValueRc3 As Panel() = {Me.Panel847, Me.Panel846, Me.Panel845, Me.Panel844, Me.Panel843, Me.Panel842, Me.Panel841, Me.Panel840, _
                               Me.Panel839, Me.Panel838, Me.Panel837, Me.Panel836, Me.Panel835, Me.Panel834, Me.Panel833, Me.Panel832}
      Dim MyValueRc4 As Panel() = {Me.Panel863, Me.Panel862, Me.Panel861, Me.Panel860, Me.Panel859, Me.Panel858, Me.Panel857, Me.Panel856, _
                               Me.Panel855, Me.Panel854, Me.Panel853, Me.Panel852, Me.Panel851, Me.Panel850, Me.Panel849, Me.Panel848}
      Dim MyValueRc5 As Panel() = {Me.Panel879, Me.Panel878, Me.Panel877, Me.Panel876, Me.Panel875, Me.Panel874, Me.Panel873, Me.Panel872, _
                               Me.Panel871, Me.Panel870, Me.Panel869, Me.Panel868, Me.Panel867, Me.Panel866, Me.Panel865, Me.Panel864}
      Dim MyValueRc6 As Panel() = {Me.Panel895, Me.Panel894, Me.Panel893, Me.Panel892, Me.Panel891, Me.Panel890, Me.Panel889, Me.Panel888, _
                               Me.Panel887, Me.Panel886, Me.Panel885, Me.Panel884, Me.Panel883, Me.Panel882, Me.Panel881, Me.Panel880}
      Dim MyValueRc7 As Panel() = {Me.Panel911, Me.Panel910, Me.Panel909, Me.Panel908, Me.Panel907, Me.Panel906, Me.Panel905, Me.Panel904, _
                               Me.Panel903, Me.Panel902, Me.Panel901, Me.Panel900, Me.Panel899, Me.Panel898, Me.Panel897, Me.Panel896}
      ' Label arrays run parallel to the panel arrays: the same index in MyValueRcN and MyLableN
      ' belongs to the same bit position.
      Dim MyLable1 As Label() = {Me.label415, Me.label414, Me.label413, Me.label412, Me.label411, Me.label410, Me.label409, Me.label408, _
                                 Me.label407, Me.label406, Me.label405, Me.label404, Me.label403, Me.label402, Me.label401, Me.label400}
      Dim MyLable2 As Label() = {Me.label431, Me.label430, Me.label429, Me.label428, Me.label427, Me.label426, Me.label425, Me.label424, _
                                 Me.label423, Me.label422, Me.label421, Me.label420, Me.label419, Me.label418, Me.label417, Me.label416}
      Dim MyLable3 As Label() = {Me.label447, Me.label446, Me.label445, Me.label444, Me.label443, Me.label442, Me.label441, Me.label440, _
                                 Me.label439, Me.label438, Me.label437, Me.label436, Me.label435, Me.label434, Me.label433, Me.label432}
      Dim MyLable4 As Label() = {Me.label463, Me.label462, Me.label461, Me.label460, Me.label459, Me.label458, Me.label457, Me.label456, _
                                 Me.label455, Me.label454, Me.label453, Me.label452, Me.label451, Me.label450, Me.label449, Me.label448}
      Dim MyLable5 As Label() = {Me.label479, Me.label478, Me.label477, Me.label476, Me.label475, Me.label474, Me.label473, Me.label472, _
                                 Me.label471, Me.label470, Me.label469, Me.label468, Me.label467, Me.label466, Me.label465, Me.label464}
      Dim MyLable6 As Label() = {Me.label495, Me.label494, Me.label493, Me.label492, Me.label491, Me.label490, Me.label489, Me.label488, _
                                 Me.label487, Me.label486, Me.label485, Me.label484, Me.label483, Me.label482, Me.label481, Me.label480}
      Dim MyLable7 As Label() = {Me.label511, Me.label510, Me.label509, Me.label508, Me.label507, Me.label506, Me.label505, Me.label504, _
                                 Me.label503, Me.label502, Me.label501, Me.label500, Me.label499, Me.label498, Me.label497, Me.label496}
      Dim TempString As String
      Dim slN As Integer
      ' Convert.ToString(value, 2) writes the most significant bit first, so string index 0 is the
      ' top bit and lands on the first array entry. For example, if the string comes back as 16
      ' characters for 5, only the last two positions with a "1" (indexes 13 and 15) turn green.
      TempString = Convert16bitsString(Convert.ToString(ValueForEN_And_DIS, 2)) ' vì số truyền vào ở dạng thập phân. Ta convert nó thành dạng nhị phân
      slN = NumberOfLine
      ' The string length sets the loop range, and each character index is used directly as the
      ' array index. A string longer than 16 characters would index past the end of the 16-element
      ' arrays.
      Select Case slN
         Case 0
            ' Row 0 walks forward while the other rows walk backward. Each index is set on its
            ' own, so the direction does not change the result.
            For _i As Integer = 0 To TempString.Length - 1
               If TempString(_i) = "1" Then
                  MyValueRc1(_i).BackColor = Color.Green
                  MyLable1(_i).Text = "Enable"
               ElseIf TempString(_i) = "0" Then
                  MyValueRc1(_i).BackColor = Color.Silver
                  MyLable1(_i).Text = "DISABLE"
               End If
            Next
         Case 1
            For _i As Integer = TempString.Length - 1 To 0 Step -1
               If TempString(_i) = "1" Then
                  MyValueRc2(_i).BackColor = Color.Green
                  MyLable2(_i).Text = "Enable"
               ElseIf TempString(_i) = "0" Then
                  MyValueRc2(_i).BackColor = Color.Silver
                  MyLable2(_i).Text = "DISABLE"
               End If
            Next
         Case 2
            For _i As Integer = TempString.Length - 1 To 0 Step -1
               If TempString(_i) = "1" Then
                  MyValueRc3(_i).BackColor = Color.Green
                  MyLable3(_i).Text = "Enable"
               ElseIf TempString(_i) = "0" Then
                  MyValueRc3(_i).BackColor = Color.Silver
                  MyLable3(_i).Text = "DISABLE"
               End If
            Next
         Case 3
            For _i As Integer = TempString.Length - 1 To 0 Step -1
               If TempString(_i) = "1" Then
                  MyValueRc4(_i).BackColor = Color.Green
                  MyLable4(_i).Text = "Enable"
               ElseIf TempString(_i) = "0" Then
                  MyValueRc4(_i).BackColor = Color.Silver
                  MyLable4(_i).Text = "DISABLE"
               End If
            Next
         Case 4
            For _i As Integer = TempString.Length - 1 To 0 Step -1
               If TempString(_i) = "1" Then
                  MyValueRc5(_i).BackColor = Color.Green
                  MyLable5(_i).Text = "Enable"
               ElseIf TempString(_i) = "0" Then
                  MyValueRc5(_i).BackColor = Color.Silver
                  MyLable5(_i).Text = "DISABLE"
               End If
            Next
         Case 5
            For _i As Integer = TempString.Length - 1 To 0 Step -1
               If TempString(_i) = "1" Then
                  MyValueRc6(_i).BackColor = Color.Green
                  MyLable6(_i).Text = "Enable"
               ElseIf TempString(_i) = "0" Then
                  MyValueRc6(_i).BackColor = Color.Silver
                  MyLable6(_i).Text = "DISABLE"
               End If
            Next
         Case 6
            For _i As Integer = TempString.Length - 1 To 0 Step -1
               If TempString(_i) = "1" Then
                  MyValueRc7(_i).BackColor = Color.Green
                  MyLable7(_i).Text = "Enable"
               ElseIf TempString(_i) = "0" Then
                  MyValueRc7(_i).BackColor = Color.Silver
                  MyLable7(_i).Text = "DISABLE"
               End If
            Next
         ' A NumberOfLine outside 0–6 changes nothing on the form.
         Case Else
      End Select
   End Sub
   ' hàm dưới lấy giá trị để tạo ra các giá trị tạm cho gía trị. dùng trong DI_EN
   Public Sub GetDI_Date(ByVal PLCAddressForEN As Integer, ByVal PLCAddressForINV As Integer) ' dùng trong di_en và di_inv
      ' Reads _maxDigitCount consecutive registers starting at PLCAddressForEN into _inputValues.
      ' It then reads the same count starting at PLCAddressForINV into _allowedValues, so entry i
      ' of each list comes from address base + i.
      Dim Value1, Value2 As Integer
      ' One Try covers both loops, so the first failure ends all reading. It shows a message and
      ' empties both lists, so no page is drawn from part of a read.
      Try
         ' Addresses are consecutive: with _maxDigitCount = 3 and PLCAddressForEN = 100, registers
         ' 100, 101 and 102 are read in that order.
         For _i As Integer = 0 To _maxDigitCount - 1
            Value1 = Convert.ToInt32(GetModbusTcp().Read(PLCAddressForEN + _i))
            ' Read yields a signed 16-bit value, and adding 65536 gives its unsigned form: -1
            ' becomes 65535 and -32768 becomes 32768. Non-negative values pass through unchanged.
            If Value1 < 0 Then
               Value1 = 65536 + Value1
            End If
            ' Values are appended and the list is cleared here only on a failed read, so a second
            ' call adds another _maxDigitCount entries after the first set.
            _inputValues.Add(Value1)
         Next

         ' The inverse registers are read only after every enable register has been read and
         ' added.
         For _i As Integer = 0 To _maxDigitCount - 1
            Value2 = Convert.ToInt32(GetModbusTcp().Read(PLCAddressForINV + _i))
            If Value2 < 0 Then
               Value2 = 65536 + Value2
            End If
            ' If a read fails partway through this loop, the Catch also clears the enable values
            ' already gathered above.
            _allowedValues.Add(Value2)
         Next
      Catch ex As Exception
         _inputValues.Clear()
         _allowedValues.Clear()
         System.Windows.Forms.MessageBox.Show(" cant read to PLC", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      End Try
   End Sub
   ' tương tự như hàm trên nhưgt không có hàm đảo
   Public Sub GetAI_Date(ByVal PLCAddressForAI_EN As Integer)
      ' Reads _maxDigitCount consecutive registers from PLCAddressForAI_EN into _inputValues only,
      ' with the same negative-to-unsigned shift as GetDI_Date.
      Dim Value1 As Integer
      For _i As Integer = 0 To _maxDigitCount - 1
         ' The Try sits inside the loop, so each failed register shows its own message and reading
         ' goes on with the next address. Nothing is cleared here.
         Try
            Value1 = Convert.ToInt32(GetModbusTcp().Read(PLCAddressForAI_EN + _i)) '  giá trị PLC cung cấp từ PLC vào được đọc rồi lần lượt add vào list
            If Value1 < 0 Then
               Value1 = 65536 + Value1
            End If
            ' A failed read adds nothing, so after failures the list holds fewer than
            ' _maxDigitCount new entries. A later entry then sits at a lower index than its
            ' address offset.
            _inputValues.Add(Value1)
         Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(" cant read to PLC", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
         End Try
      Next
   End Sub
   ' hàm dùng để set check cho radio để hiển thị lên khác màu sát với tại vị trị gửi vô thì tinh checked của radio bị đảo
   Public Sub radioButom()
      ' Sets all 224 radio buttons on the form to unchecked. They are gathered into one array so
      ' that a single loop can reset them.
      Dim Myradio As RadioButton() = {Me.RadioButton1, Me.RadioButton2, Me.RadioButton3, Me.RadioButton4, Me.RadioButton5, Me.RadioButton6, Me.RadioButton7, Me.RadioButton8, _
                                       Me.RadioButton9, Me.RadioButton10, Me.RadioButton11, Me.RadioButton12, Me.RadioButton13, Me.RadioButton14, Me.RadioButton15, Me.RadioButton16, _
                                       Me.RadioButton17, Me.RadioButton18, Me.RadioButton19, Me.RadioButton20, Me.RadioButton21, Me.RadioButton22, Me.RadioButton23, Me.RadioButton24, _
                                       Me.RadioButton25, Me.RadioButton26, Me.RadioButton27, Me.RadioButton28, Me.RadioButton29, Me.RadioButton30, Me.RadioButton31, Me.RadioButton32, _
                                       Me.RadioButton33, Me.RadioButton34, Me.RadioButton35, Me.RadioButton36, Me.RadioButton37, Me.RadioButton38, Me.RadioButton39, Me.RadioButton40, _
                                       Me.RadioButton41, Me.RadioButton42, Me.RadioButton43, Me.RadioButton44, Me.RadioButton45, Me.RadioButton46, Me.RadioButton47, Me.RadioButton48, _
                                       Me.RadioButton49, Me.RadioButton50, Me.RadioButton51, Me.RadioButton52, Me.RadioButton53, Me.RadioButton54, Me.RadioButton55, Me.RadioButton56, _
                                       Me.RadioButton57, Me.RadioButton58, Me.RadioButton59, Me.RadioButton60, Me.RadioButton61, Me.RadioButton62, Me.RadioButton63, Me.RadioButton64, _
                                       Me.RadioButton65, Me.RadioButton66, Me.RadioButton67, Me.RadioButton68, Me.RadioButton69, Me.RadioButton70, Me.RadioButton71, Me.RadioButton72, _
                                       Me.RadioButton73, Me.RadioButton74, Me.RadioButton75, Me.RadioButton76, Me.RadioButton77, Me.RadioButton78, Me.RadioButton79, Me.RadioButton80, _
                                       Me.RadioButton81, Me.RadioButton82, Me.RadioButton83, Me.RadioButton84, Me.RadioButton85, Me.RadioButton86, Me.RadioButton87, Me.RadioButton88, _
                                       Me.RadioButton89, Me.RadioButton90, Me.RadioButton91, Me.RadioButton92, Me.RadioButton93, Me.RadioButton94, Me.RadioButton95, Me.RadioButton96, _
                                       Me.RadioButton97, Me.RadioButton98, Me.RadioButton99, Me.RadioButton100, Me.RadioButton101, Me.RadioButton102, Me.RadioButton103, Me.RadioButton104, _
                                       Me.RadioButton105, Me.RadioButton106, Me.RadioButton107, Me.RadioButton108, Me.RadioButton109, Me.RadioButton110, Me.RadioButton111, Me.RadioButton112, _
                                       Me.RadioButton113, Me.RadioButton114, Me.RadioButton115, Me.RadioButton116, Me.RadioButton117, Me.RadioButton118, Me.RadioButton119, Me.RadioButton120, _
                                       Me.RadioButton121, Me.RadioButton122, Me.RadioButton123, Me.RadioButton124, Me.RadioButton125, Me.RadioButton126, Me.RadioButton127, Me.RadioButton128, _
                                       Me.RadioButton129, Me.RadioButton130, Me.RadioButton131, Me.RadioButton132, Me.RadioButton133, Me.RadioButton134, Me.RadioButton135, Me.RadioButton136, _
                                       Me.RadioButton137, Me.RadioButton138, Me.RadioButton139, Me.RadioButton140, Me.RadioButton141, Me.RadioButton142, Me.RadioButton143, Me.RadioButton144, _
                                       Me.RadioButton145, Me.RadioButton146, Me.RadioButton147, Me.RadioButton148, Me.RadioButton149, Me.RadioButton150, Me.RadioButton151, Me.RadioButton152, Me.RadioButton153, _
                                       Me.RadioButton154, Me.RadioButton155, Me.RadioButton156, Me.RadioButton157, Me.RadioButton158, Me.RadioButton159, Me.RadioButton160, Me.RadioButton161, _
                                       Me.RadioButton162, Me.RadioButton163, Me.RadioButton164, Me.RadioButton165, Me.RadioButton166, Me.RadioButton167, Me.RadioButton168, Me.RadioButton169, _
                                       Me.RadioButton170, Me.RadioButton171, Me.RadioButton172, Me.RadioButton173, Me.RadioButton174, Me.RadioButton175, Me.RadioButton176, Me.RadioButton177, _
                                       Me.RadioButton178, Me.RadioButton179, Me.RadioButton180, Me.RadioButton181, Me.RadioButton182, Me.RadioButton183, Me.RadioButton184, Me.RadioButton185, _
                                       Me.RadioButton186, Me.RadioButton187, Me.RadioButton188, Me.RadioButton189, Me.RadioButton190, Me.RadioButton191, Me.RadioButton192, Me.RadioButton193, _
                                       Me.RadioButton194, Me.RadioButton195, Me.RadioButton196, Me.RadioButton197, Me.RadioButton198, Me.RadioButton199, Me.RadioButton200, Me.RadioButton201, _
                                       Me.RadioButton202, Me.RadioButton203, Me.RadioButton204, Me.RadioButton205, Me.RadioButton206, Me.RadioButton207, Me.RadioButton208, Me.RadioButton209, _
                                       Me.RadioButton210, Me.RadioButton211, Me.RadioButton212, Me.RadioButton213, Me.RadioButton214, Me.RadioButton215, Me.RadioButton216, Me.RadioButton217, _
                                       Me.RadioButton218, Me.RadioButton219, Me.RadioButton220, Me.RadioButton221, Me.RadioButton222, Me.RadioButton223, Me.RadioButton224}
      ' Each button is cleared in array order. Any CheckedChanged handlers run as their button
      ' changes.
      For _i As Integer = 0 To Myradio.Length - 1
         Myradio(_i).Checked = False
      Next
   End Sub
   ' lấy giá trị dựa vào địa chỉ plc rồi tạo ra biến tạm từ đó convert ra dạng nhị phân tương tự
   '    analizeper16bitsForAI() setColorAndLabel() bên panelforwork  ở form main:
   Public Sub ColorAnalizLableForEnOrDisOrInv(ByVal PLCAddressDisOrEn As Integer, ByVal PLCAddressForInv As Integer, ByVal NumberOfLine As Integer)
      ' Both strings start as "0", so if the inverse read is skipped, setColorAndLabel still gets
      ' a value for it.
      Dim ValueForEN_And_DIS As String = "0"
      Dim ValueForINV As String = "0"

      ' A failed read or conversion jumps to an empty Catch. No message is shown, setColorAndLabel
      ' is not called, and the panels keep their previous look.
      Try
         ' Pass 0 reads the enable/disable register and pass 1 reads the inverse register. The
         ' order is fixed, so the enable value is always read first.
         For _i As Integer = 0 To 1
            If _i = 0 Then
               ' The result goes into the field _lastRegisterValue, not a local variable. After
               ' the method returns, that field holds the last register read: the inverse value if
               ' it was read, otherwise the enable/disable value.
               _lastRegisterValue = Convert.ToInt32(GetModbusTcp().Read(PLCAddressDisOrEn.ToString()))
               If _lastRegisterValue < 0 Then
                  _lastRegisterValue = 65536 + _lastRegisterValue
               End If
               ValueForEN_And_DIS = Convert16bitsString(Convert.ToString(_lastRegisterValue, 2)) ' vì số truyền vào ở dạng thập phân. Ta convert nó thành dạng nhị phân
            Else
               ' For an Integer, Nothing equals 0, so passing address 0 skips the inverse read,
               ' and ValueForINV stays "0".
               If Not PLCAddressForInv = Nothing Then
                  _lastRegisterValue = Convert.ToInt32(GetModbusTcp().Read(PLCAddressForInv.ToString()))
                  If _lastRegisterValue < 0 Then
                     _lastRegisterValue = 65536 + _lastRegisterValue
                  End If
                  ValueForINV = Convert16bitsString(Convert.ToString(_lastRegisterValue, 2)) ' vì số truyền vào ở dạng thập phân. Ta convert nó thành dạng nhị phân
               End If
            End If
         Next
         ' This call is reached only when every read has succeeded. Both bit strings and the row
         ' number are passed on together, so the enable and inverse states for one row are always
         ' drawn from the same call.
         setColorAndLabel(Convert16bitsString(ValueForEN_And_DIS), Convert16bitsString(ValueForINV), NumberOfLine) ' đưa vào hàm này để set màu và giá đó cho panel. 
      Catch ex As Exception

      End Try
   End Sub
End Class
