' Reads twenty rows of memory through CommQC's "Peek" command, one request per address text box
' (txtAddress1 to txtAddress20), and shows each reply as spaced hex in txtDataN and as text in
' txtAsciiN. Each raw hex row is also stored in a LineNData field. The save and open-file buttons
' are disabled for the whole run, and DisableResultsDisplay is raised when
' CheckBoxDisableIndividualResults is checked. Both the normal exit label and the Catch block
' lower that flag again and re-enable the buttons, including cmdMemoryViewerSet. Each row is
' nested inside the success branch of the row before it, so a failed request stops all later rows.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FormCDMA1X_Diag3
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Each of the twenty rows follows the same steps. It reads txtAddressN, passes it through
	''' Conversions.EnsureStringLength with length 4, and sends ByteSwap of the result followed by
	''' the literal "1000" as the "Peek" argument. On success it drops the first 12 characters of
	''' HexOut and uses the next 32 hex characters, which are 16 two-character bytes. With
	''' CheckBoxByteSwap checked, the two bytes of each pair trade places. For example, "11223344"
	''' after the trim becomes "22114433". The unspaced string goes to LineNData and Hex2Ascii, and
	''' the spaced copy goes to txtDataN.
	''' </summary>
	Private Sub cmdMemoryViewer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMemoryViewer.Click
        ' This one variable is reused for all twenty rows and is overwritten before each Peek
        ' request. It holds only the current row's adjusted address text, so no earlier row's
        ' address survives a later iteration.
        Dim udtAddress As String

        ' Any exception from any row, whether from CommQC, Hex2Ascii or a control update, jumps
        ' straight to Catch. It skips the exit label, so Catch repeats the flag and button
        ' restoration itself. Rows filled before the exception keep their new text, and later rows
        ' keep whatever they showed before. If HexOut is shorter than expected, Mid returns
        ' shorter or empty pieces instead of failing. A reply of 12 characters or fewer gives an
        ' empty row of spaces, not an exception.
        Try
100:    cmdDataSave.Enabled = False
102:    ButtonOpenFile.Enabled = False

104:    If CheckBoxDisableIndividualResults.Checked = True Then
106:        DisableResultsDisplay = True
108:    End If

110:    udtAddress = Conversions.EnsureStringLength(txtAddress1.Text, 4, -1)
112:    CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
114:    If AnsQC = False Then
116:    Else
118:        HexOut = Mid(HexOut, 13)
120:        If CheckBoxByteSwap.Checked = True Then
122:            Line1Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
124:            txtData1.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
126:            txtAscii1.Text = Hex2Ascii(Line1Data, False)
128:        Else
130:            Line1Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
132:            txtData1.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
134:            txtAscii1.Text = Hex2Ascii(Line1Data, False)
136:        End If

138:        udtAddress = Conversions.EnsureStringLength(txtAddress2.Text, 4, -1)
140:        CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
142:        If AnsQC = False Then
144:            GoTo Exit_cmdMemoryViewer_Click
146:        Else
148:            HexOut = Mid(HexOut, 13)
150:            If CheckBoxByteSwap.Checked = True Then
152:                Line2Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
154:                txtData2.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
156:                txtAscii2.Text = Hex2Ascii(Line2Data, False)
158:            Else
160:                Line2Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
162:                txtData2.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
164:                txtAscii2.Text = Hex2Ascii(Line2Data, False)
166:            End If

168:            udtAddress = Conversions.EnsureStringLength(txtAddress3.Text, 4, -1)
170:            CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
172:            If AnsQC = False Then
174:                GoTo Exit_cmdMemoryViewer_Click
176:            Else
178:                HexOut = Mid(HexOut, 13)
180:                If CheckBoxByteSwap.Checked = True Then
182:                    Line3Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
184:                    txtData3.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
186:                    txtAscii3.Text = Hex2Ascii(Line3Data, False)
188:                Else
190:                    Line3Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
192:                    txtData3.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
194:                    txtAscii3.Text = Hex2Ascii(Line3Data, False)
196:                End If

198:                udtAddress = Conversions.EnsureStringLength(txtAddress4.Text, 4, -1)
200:                CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
202:                If AnsQC = False Then
204:                    GoTo Exit_cmdMemoryViewer_Click
206:                Else
208:                    HexOut = Mid(HexOut, 13)
210:                    If CheckBoxByteSwap.Checked = True Then
212:                        Line4Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
214:                        txtData4.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
216:                        txtAscii4.Text = Hex2Ascii(Line4Data, False)
218:                    Else
220:                        Line4Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
222:                        txtData4.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
224:                        txtAscii4.Text = Hex2Ascii(Line4Data, False)
226:                    End If

228:                    udtAddress = Conversions.EnsureStringLength(txtAddress5.Text, 4, -1)
230:                    CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
232:                    If AnsQC = False Then
234:                        GoTo Exit_cmdMemoryViewer_Click
236:                    Else
238:                        HexOut = Mid(HexOut, 13)
240:                        If CheckBoxByteSwap.Checked = True Then
242:                            Line5Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
244:                            txtData5.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
246:                            txtAscii5.Text = Hex2Ascii(Line5Data, False)
248:                        Else
250:                            Line5Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
252:                            txtData5.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
254:                            txtAscii5.Text = Hex2Ascii(Line5Data, False)
256:                        End If

258:                        udtAddress = Conversions.EnsureStringLength(txtAddress6.Text, 4, -1)
260:                        CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
262:                        If AnsQC = False Then
264:                            GoTo Exit_cmdMemoryViewer_Click
266:                        Else
268:                            HexOut = Mid(HexOut, 13)
270:                            If CheckBoxByteSwap.Checked = True Then
272:                                Line6Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
274:                                txtData6.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
276:                                txtAscii6.Text = Hex2Ascii(Line6Data, False)
278:                            Else
280:                                Line6Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
282:                                txtData6.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
284:                                txtAscii6.Text = Hex2Ascii(Line6Data, False)
286:                            End If

288:                            udtAddress = Conversions.EnsureStringLength(txtAddress7.Text, 4, -1)
290:                            CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
292:                            If AnsQC = False Then
294:                                GoTo Exit_cmdMemoryViewer_Click
296:                            Else
298:                                HexOut = Mid(HexOut, 13)
300:                                If CheckBoxByteSwap.Checked = True Then
302:                                    Line7Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
304:                                    txtData7.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
306:                                    txtAscii7.Text = Hex2Ascii(Line7Data, False)
308:                                Else
310:                                    Line7Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
312:                                    txtData7.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
314:                                    txtAscii7.Text = Hex2Ascii(Line7Data, False)
316:                                End If

318:                                udtAddress = Conversions.EnsureStringLength(txtAddress8.Text, 4, -1)
320:                                CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
322:                                If AnsQC = False Then
324:                                    GoTo Exit_cmdMemoryViewer_Click
326:                                Else
328:                                    HexOut = Mid(HexOut, 13)
330:                                    If CheckBoxByteSwap.Checked = True Then
332:                                        Line8Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
334:                                        txtData8.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
336:                                        txtAscii8.Text = Hex2Ascii(Line8Data, False)
338:                                    Else
340:                                        Line8Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
342:                                        txtData8.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
344:                                        txtAscii8.Text = Hex2Ascii(Line8Data, False)
346:                                    End If

348:                                    udtAddress = Conversions.EnsureStringLength(txtAddress9.Text, 4, -1)
350:                                    CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
352:                                    If AnsQC = False Then
354:                                        GoTo Exit_cmdMemoryViewer_Click
356:                                    Else
358:                                        HexOut = Mid(HexOut, 13)
360:                                        If CheckBoxByteSwap.Checked = True Then
362:                                            Line9Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
364:                                            txtData9.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
366:                                            txtAscii9.Text = Hex2Ascii(Line9Data, False)
368:                                        Else
370:                                            Line9Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
372:                                            txtData9.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
374:                                            txtAscii9.Text = Hex2Ascii(Line9Data, False)
376:                                        End If

378:                                        udtAddress = Conversions.EnsureStringLength(txtAddress10.Text, 4, -1)
380:                                        CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
382:                                        If AnsQC = False Then
384:                                            GoTo Exit_cmdMemoryViewer_Click
386:                                        Else
388:                                            HexOut = Mid(HexOut, 13)
390:                                            If CheckBoxByteSwap.Checked = True Then
392:                                                Line10Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
394:                                                txtData10.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
396:                                                txtAscii10.Text = Hex2Ascii(Line10Data, False)
398:                                            Else
400:                                                Line10Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
402:                                                txtData10.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
404:                                                txtAscii10.Text = Hex2Ascii(Line10Data, False)
406:                                            End If

408:                                            udtAddress = Conversions.EnsureStringLength(txtAddress11.Text, 4, -1)
410:                                            CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
412:                                            If AnsQC = False Then
414:                                                GoTo Exit_cmdMemoryViewer_Click
416:                                            Else
418:                                                HexOut = Mid(HexOut, 13)
420:                                                If CheckBoxByteSwap.Checked = True Then
422:                                                    Line11Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
424:                                                    txtData11.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
426:                                                    txtAscii11.Text = Hex2Ascii(Line11Data, False)
428:                                                Else
430:                                                    Line11Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
432:                                                    txtData11.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
434:                                                    txtAscii11.Text = Hex2Ascii(Line11Data, False)
436:                                                End If

438:                                                udtAddress = Conversions.EnsureStringLength(txtAddress12.Text, 4, -1)
440:                                                CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
442:                                                If AnsQC = False Then
444:                                                    GoTo Exit_cmdMemoryViewer_Click
446:                                                Else
448:                                                    HexOut = Mid(HexOut, 13)
450:                                                    If CheckBoxByteSwap.Checked = True Then
452:                                                        Line12Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
454:                                                        txtData12.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
456:                                                        txtAscii12.Text = Hex2Ascii(Line12Data, False)
458:                                                    Else
460:                                                        Line12Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
462:                                                        txtData12.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
464:                                                        txtAscii12.Text = Hex2Ascii(Line12Data, False)
466:                                                    End If

468:                                                    udtAddress = Conversions.EnsureStringLength(txtAddress13.Text, 4, -1)
470:                                                    CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
472:                                                    If AnsQC = False Then
474:                                                        GoTo Exit_cmdMemoryViewer_Click
476:                                                    Else
478:                                                        HexOut = Mid(HexOut, 13)
480:                                                        If CheckBoxByteSwap.Checked = True Then
482:                                                            Line13Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
484:                                                            txtData13.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
486:                                                            txtAscii13.Text = Hex2Ascii(Line13Data, False)
488:                                                        Else
490:                                                            Line13Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
492:                                                            txtData13.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
494:                                                            txtAscii13.Text = Hex2Ascii(Line13Data, False)
496:                                                        End If

498:                                                        udtAddress = Conversions.EnsureStringLength(txtAddress14.Text, 4, -1)
500:                                                        CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
502:                                                        If AnsQC = False Then
504:                                                            GoTo Exit_cmdMemoryViewer_Click
506:                                                        Else
508:                                                            HexOut = Mid(HexOut, 13)
510:                                                            If CheckBoxByteSwap.Checked = True Then
512:                                                                Line14Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
514:                                                                txtData14.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
516:                                                                txtAscii14.Text = Hex2Ascii(Line14Data, False)
518:                                                            Else
520:                                                                Line14Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
522:                                                                txtData14.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
524:                                                                txtAscii14.Text = Hex2Ascii(Line14Data, False)
526:                                                            End If

528:                                                            udtAddress = Conversions.EnsureStringLength(txtAddress15.Text, 4, -1)
530:                                                            CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
532:                                                            If AnsQC = False Then
534:                                                                GoTo Exit_cmdMemoryViewer_Click
536:                                                            Else
538:                                                                HexOut = Mid(HexOut, 13)
540:                                                                If CheckBoxByteSwap.Checked = True Then
542:                                                                    Line15Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
544:                                                                    txtData15.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
546:                                                                    txtAscii15.Text = Hex2Ascii(Line15Data, False)
548:                                                                Else
550:                                                                    Line15Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
552:                                                                    txtData15.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
554:                                                                    txtAscii15.Text = Hex2Ascii(Line15Data, False)
556:                                                                End If

558:                                                                udtAddress = Conversions.EnsureStringLength(txtAddress16.Text, 4, -1)
560:                                                                CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
562:                                                                If AnsQC = False Then
564:                                                                    GoTo Exit_cmdMemoryViewer_Click
566:                                                                Else
568:                                                                    HexOut = Mid(HexOut, 13)
570:                                                                    If CheckBoxByteSwap.Checked = True Then
572:                                                                        Line16Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
574:                                                                        txtData16.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
576:                                                                        txtAscii16.Text = Hex2Ascii(Line16Data, False)
578:                                                                    Else
580:                                                                        Line16Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
582:                                                                        txtData16.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
584:                                                                        txtAscii16.Text = Hex2Ascii(Line16Data, False)
586:                                                                    End If

588:                                                                    udtAddress = Conversions.EnsureStringLength(txtAddress17.Text, 4, -1)
590:                                                                    CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
592:                                                                    If AnsQC = False Then
594:                                                                        GoTo Exit_cmdMemoryViewer_Click
596:                                                                    Else
598:                                                                        HexOut = Mid(HexOut, 13)
600:                                                                        If CheckBoxByteSwap.Checked = True Then
602:                                                                            Line17Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
604:                                                                            txtData17.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
606:                                                                            txtAscii17.Text = Hex2Ascii(Line17Data, False)
608:                                                                        Else
610:                                                                            Line17Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
612:                                                                            txtData17.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
614:                                                                            txtAscii17.Text = Hex2Ascii(Line17Data, False)
616:                                                                        End If
618:                                                                        udtAddress = Conversions.EnsureStringLength(txtAddress18.Text, 4, -1)
620:                                                                        CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
622:                                                                        If AnsQC = False Then
624:                                                                            GoTo Exit_cmdMemoryViewer_Click
626:                                                                        Else
628:                                                                            HexOut = Mid(HexOut, 13)
630:                                                                            If CheckBoxByteSwap.Checked = True Then
632:                                                                                Line18Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
634:                                                                                txtData18.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
636:                                                                                txtAscii18.Text = Hex2Ascii(Line18Data, False)
638:                                                                            Else
640:                                                                                Line18Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
642:                                                                                txtData18.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
644:                                                                                txtAscii18.Text = Hex2Ascii(Line18Data, False)
646:                                                                            End If

648:                                                                            udtAddress = Conversions.EnsureStringLength(txtAddress19.Text, 4, -1)
650:                                                                            CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
652:                                                                            If AnsQC = False Then
654:                                                                                GoTo Exit_cmdMemoryViewer_Click
656:                                                                            Else
658:                                                                                HexOut = Mid(HexOut, 13)
660:                                                                                If CheckBoxByteSwap.Checked = True Then
662:                                                                                    Line19Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
664:                                                                                    txtData19.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
666:                                                                                    txtAscii19.Text = Hex2Ascii(Line19Data, False)
668:                                                                                Else
670:                                                                                    Line19Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
672:                                                                                    txtData19.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
674:                                                                                    txtAscii19.Text = Hex2Ascii(Line19Data, False)
676:                                                                                End If

678:                                                                                udtAddress = Conversions.EnsureStringLength(txtAddress20.Text, 4, -1)
680:                                                                                CommQC("Peek", AnsQC, ByteSwap(udtAddress) & "1000", HexOut, True)
682:                                                                                If AnsQC = False Then
684:                                                                                    GoTo Exit_cmdMemoryViewer_Click
686:                                                                                Else
688:                                                                                    HexOut = Mid(HexOut, 13)
690:                                                                                    If CheckBoxByteSwap.Checked = True Then
692:                                                                                        Line20Data = Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 31, 2) & Mid(HexOut, 29, 2)
694:                                                                                        txtData20.Text = Mid(HexOut, 3, 2) & " " & Mid(HexOut, 1, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 31, 2) & " " & Mid(HexOut, 29, 2)
696:                                                                                        txtAscii20.Text = Hex2Ascii(Line20Data, False)
698:                                                                                    Else
700:                                                                                        Line20Data = Mid(HexOut, 1, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 7, 2) & Mid(HexOut, 9, 2) & Mid(HexOut, 11, 2) & Mid(HexOut, 13, 2) & Mid(HexOut, 15, 2) & Mid(HexOut, 17, 2) & Mid(HexOut, 19, 2) & Mid(HexOut, 21, 2) & Mid(HexOut, 23, 2) & Mid(HexOut, 25, 2) & Mid(HexOut, 27, 2) & Mid(HexOut, 29, 2) & Mid(HexOut, 31, 2)
702:                                                                                        txtData20.Text = Mid(HexOut, 1, 2) & " " & Mid(HexOut, 3, 2) & " " & Mid(HexOut, 5, 2) & " " & Mid(HexOut, 7, 2) & " " & Mid(HexOut, 9, 2) & " " & Mid(HexOut, 11, 2) & " " & Mid(HexOut, 13, 2) & " " & Mid(HexOut, 15, 2) & " " & Mid(HexOut, 17, 2) & " " & Mid(HexOut, 19, 2) & " " & Mid(HexOut, 21, 2) & " " & Mid(HexOut, 23, 2) & " " & Mid(HexOut, 25, 2) & " " & Mid(HexOut, 27, 2) & " " & Mid(HexOut, 29, 2) & " " & Mid(HexOut, 31, 2)
704:                                                                                        txtAscii20.Text = Hex2Ascii(Line20Data, False)
706:                                                                                    End If

708:                                                                                End If

710:                                                                            End If

712:                                                                        End If

714:                                                                    End If

716:                                                                End If

718:                                                            End If

720:                                                        End If

722:                                                    End If

724:                                                End If

726:                                            End If

728:                                        End If

730:                                    End If

732:                                End If

734:                            End If

736:                        End If

738:                    End If

740:                End If

742:            End If

744:        End If
746:    End If
' There are two ways to reach this label. Execution falls through after row 20, or after row 1
' fails, because row 1's failure branch is empty and only skips the rest of the nest. Rows 2 to 20
' jump here with GoTo when AnsQC is False. The flag is cleared only if the checkbox is still
' checked at this point, which mirrors the check at the start. cmdMemoryViewerSet is enabled here
' even though this handler never disables it.
Exit_cmdMemoryViewer_Click: 
748:    If CheckBoxDisableIndividualResults.Checked = True Then
750:        DisableResultsDisplay = False
752:    End If
754:    cmdDataSave.Enabled = True
756:    ButtonOpenFile.Enabled = True
758:    cmdMemoryViewerSet.Enabled = True

        Catch ex As Exception
760:    Call ErrorHandler(ex, "", Nothing, Nothing)
        ' This block mirrors the cleanup at the exit label, because an exception leaves the Try
        ' block before that label runs. Without it, DisableResultsDisplay could stay True after an
        ' error. The clear depends on the checkbox state read now, not on whether the flag was set
        ' at the start.
        If CheckBoxDisableIndividualResults.Checked = True Then
            ' This clears the flag raised at the start, so results display again after a failed
            ' run.
            DisableResultsDisplay = False
        End If
        ' Re-enabling the save button here matters because the handler disabled it at the start.
        ' Without this line, an exception after the start would leave the button disabled for
        ' good.
        cmdDataSave.Enabled = True
        ' The open-file button is restored for the same reason: the handler turned it off before
        ' the first Peek request.
        ButtonOpenFile.Enabled = True
        ' This line matches the normal exit path, which also enables cmdMemoryViewerSet whatever
        ' its state was before the click.
        cmdMemoryViewerSet.Enabled = True
        End Try
    End Sub
	
End Class
