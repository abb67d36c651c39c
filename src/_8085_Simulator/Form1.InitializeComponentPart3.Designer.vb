Namespace _8085_Simulator
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox161
        '
        Me.TextBox161.Size = New System.Drawing.Size(20, 20)
        Me.TextBox161.TabIndex = 160
        Me.TextBox161.Text = "EE"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(29, 263)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(20, 20)
        Me.TextBox162.TabIndex = 161
        Me.TextBox162.Text = "EE"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(55, 263)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(20, 20)
        Me.TextBox163.TabIndex = 162
        Me.TextBox163.Text = "EE"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(81, 263)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(20, 20)
        Me.TextBox164.TabIndex = 163
        Me.TextBox164.Text = "EE"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(107, 263)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(20, 20)
        Me.TextBox165.TabIndex = 164
        Me.TextBox165.Text = "EE"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(133, 263)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(20, 20)
        Me.TextBox166.TabIndex = 165
        Me.TextBox166.Text = "EE"
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(159, 263)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(20, 20)
        Me.TextBox167.TabIndex = 166
        Me.TextBox167.Text = "EE"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(185, 263)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(20, 20)
        Me.TextBox168.TabIndex = 167
        Me.TextBox168.Text = "EE"
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(211, 263)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(20, 20)
        Me.TextBox169.TabIndex = 168
        Me.TextBox169.Text = "EE"
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(237, 263)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(20, 20)
        Me.TextBox170.TabIndex = 169
        Me.TextBox170.Text = "EE"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(263, 263)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(20, 20)
        Me.TextBox171.TabIndex = 170
        Me.TextBox171.Text = "EE"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(289, 263)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(20, 20)
        Me.TextBox172.TabIndex = 171
        Me.TextBox172.Text = "EE"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(315, 263)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(20, 20)
        Me.TextBox173.TabIndex = 172
        Me.TextBox173.Text = "EE"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(341, 263)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(20, 20)
        Me.TextBox174.TabIndex = 173
        Me.TextBox174.Text = "EE"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(367, 263)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(20, 20)
        Me.TextBox175.TabIndex = 174
        Me.TextBox175.Text = "EE"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(393, 263)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(20, 20)
        Me.TextBox176.TabIndex = 175
        Me.TextBox176.Text = "EE"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(3, 289)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(20, 20)
        Me.TextBox177.TabIndex = 176
        Me.TextBox177.Text = "EE"
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(29, 289)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(20, 20)
        Me.TextBox178.TabIndex = 177
        Me.TextBox178.Text = "EE"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(55, 289)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(20, 20)
        Me.TextBox179.TabIndex = 178
        Me.TextBox179.Text = "EE"
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(81, 289)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(20, 20)
        Me.TextBox180.TabIndex = 179
        Me.TextBox180.Text = "EE"
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(107, 289)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(20, 20)
        Me.TextBox181.TabIndex = 180
        Me.TextBox181.Text = "EE"
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(133, 289)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(20, 20)
        Me.TextBox182.TabIndex = 181
        Me.TextBox182.Text = "EE"
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(159, 289)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(20, 20)
        Me.TextBox183.TabIndex = 182
        Me.TextBox183.Text = "EE"
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(185, 289)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(20, 20)
        Me.TextBox184.TabIndex = 183
        Me.TextBox184.Text = "EE"
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(211, 289)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(20, 20)
        Me.TextBox185.TabIndex = 184
        Me.TextBox185.Text = "EE"
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(237, 289)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(20, 20)
        Me.TextBox186.TabIndex = 185
        Me.TextBox186.Text = "EE"
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(263, 289)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(20, 20)
        Me.TextBox187.TabIndex = 186
        Me.TextBox187.Text = "EE"
        '
        'TextBox188
        '
        Me.TextBox188.Location = New System.Drawing.Point(289, 289)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(20, 20)
        Me.TextBox188.TabIndex = 187
        Me.TextBox188.Text = "EE"
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(315, 289)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(20, 20)
        Me.TextBox189.TabIndex = 188
        Me.TextBox189.Text = "EE"
        '
        'TextBox190
        '
        Me.TextBox190.Location = New System.Drawing.Point(341, 289)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(20, 20)
        Me.TextBox190.TabIndex = 189
        Me.TextBox190.Text = "EE"
        '
        'TextBox191
        '
        Me.TextBox191.Location = New System.Drawing.Point(367, 289)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(20, 20)
        Me.TextBox191.TabIndex = 190
        Me.TextBox191.Text = "EE"
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(393, 289)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(20, 20)
        Me.TextBox192.TabIndex = 191
        Me.TextBox192.Text = "EE"
        '
        'TextBox193
        '
        Me.TextBox193.Location = New System.Drawing.Point(3, 315)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(20, 20)
        Me.TextBox193.TabIndex = 192
        Me.TextBox193.Text = "EE"
        '
        'TextBox194
        '
        Me.TextBox194.Location = New System.Drawing.Point(29, 315)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(20, 20)
        Me.TextBox194.TabIndex = 193
        Me.TextBox194.Text = "EE"
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(55, 315)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(20, 20)
        Me.TextBox195.TabIndex = 194
        Me.TextBox195.Text = "EE"
        '
        'TextBox196
        '
        Me.TextBox196.Location = New System.Drawing.Point(81, 315)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(20, 20)
        Me.TextBox196.TabIndex = 195
        Me.TextBox196.Text = "EE"
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(107, 315)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(20, 20)
        Me.TextBox197.TabIndex = 196
        Me.TextBox197.Text = "EE"
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(133, 315)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(20, 20)
        Me.TextBox198.TabIndex = 197
        Me.TextBox198.Text = "EE"
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(159, 315)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(20, 20)
        Me.TextBox199.TabIndex = 198
        Me.TextBox199.Text = "EE"
        '
        'TextBox200
        '
        Me.TextBox200.Location = New System.Drawing.Point(185, 315)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(20, 20)
        Me.TextBox200.TabIndex = 199
        Me.TextBox200.Text = "EE"
        '
        'TextBox201
        '
        Me.TextBox201.Location = New System.Drawing.Point(211, 315)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(20, 20)
        Me.TextBox201.TabIndex = 200
        Me.TextBox201.Text = "EE"
        '
        'TextBox202
        '
        Me.TextBox202.Location = New System.Drawing.Point(237, 315)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(20, 20)
        Me.TextBox202.TabIndex = 201
        Me.TextBox202.Text = "EE"
        '
        'TextBox203
        '
        Me.TextBox203.Location = New System.Drawing.Point(263, 315)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(20, 20)
        Me.TextBox203.TabIndex = 202
        Me.TextBox203.Text = "EE"
        '
        'TextBox204
        '
        Me.TextBox204.Location = New System.Drawing.Point(289, 315)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(20, 20)
        Me.TextBox204.TabIndex = 203
        Me.TextBox204.Text = "EE"
        '
        'TextBox205
        '
        Me.TextBox205.Location = New System.Drawing.Point(315, 315)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(20, 20)
        Me.TextBox205.TabIndex = 204
        Me.TextBox205.Text = "EE"
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(341, 315)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(20, 20)
        Me.TextBox206.TabIndex = 205
        Me.TextBox206.Text = "EE"
        '
        'TextBox207
        '
        Me.TextBox207.Location = New System.Drawing.Point(367, 315)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(20, 20)
        Me.TextBox207.TabIndex = 206
        Me.TextBox207.Text = "EE"
        '
        'TextBox208
        '
        Me.TextBox208.Location = New System.Drawing.Point(393, 315)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(20, 20)
        Me.TextBox208.TabIndex = 207
        Me.TextBox208.Text = "EE"
        '
        'TextBox209
        '
        Me.TextBox209.Location = New System.Drawing.Point(3, 341)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(20, 20)
        Me.TextBox209.TabIndex = 208
        Me.TextBox209.Text = "EE"
        '
        'TextBox210
        '
        Me.TextBox210.Location = New System.Drawing.Point(29, 341)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(20, 20)
        Me.TextBox210.TabIndex = 209
        Me.TextBox210.Text = "EE"
        '
        'TextBox211
        '
        Me.TextBox211.Location = New System.Drawing.Point(55, 341)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(20, 20)
        Me.TextBox211.TabIndex = 210
        Me.TextBox211.Text = "EE"
        '
        'TextBox212
        '
        Me.TextBox212.Location = New System.Drawing.Point(81, 341)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(20, 20)
        Me.TextBox212.TabIndex = 211
        Me.TextBox212.Text = "EE"
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(107, 341)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(20, 20)
        Me.TextBox213.TabIndex = 212
        Me.TextBox213.Text = "EE"
        '
        'TextBox214
        '
        Me.TextBox214.Location = New System.Drawing.Point(133, 341)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(20, 20)
        Me.TextBox214.TabIndex = 213
        Me.TextBox214.Text = "EE"
        '
        'TextBox215
        '
        Me.TextBox215.Location = New System.Drawing.Point(159, 341)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(20, 20)
        Me.TextBox215.TabIndex = 214
        Me.TextBox215.Text = "EE"
        '
        'TextBox216
        '
        Me.TextBox216.Location = New System.Drawing.Point(185, 341)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(20, 20)
        Me.TextBox216.TabIndex = 215
        Me.TextBox216.Text = "EE"
        '
        'TextBox217
        '
        Me.TextBox217.Location = New System.Drawing.Point(211, 341)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(20, 20)
        Me.TextBox217.TabIndex = 216
        Me.TextBox217.Text = "EE"
        '
        'TextBox218
        '
        Me.TextBox218.Location = New System.Drawing.Point(237, 341)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(20, 20)
        Me.TextBox218.TabIndex = 217
        Me.TextBox218.Text = "EE"
        '
        'TextBox219
        '
        Me.TextBox219.Location = New System.Drawing.Point(263, 341)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(20, 20)
        Me.TextBox219.TabIndex = 218
        Me.TextBox219.Text = "EE"
        '
        'TextBox220
        '
        Me.TextBox220.Location = New System.Drawing.Point(289, 341)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(20, 20)
        Me.TextBox220.TabIndex = 219
        Me.TextBox220.Text = "EE"
        '
        'TextBox221
        '
        Me.TextBox221.Location = New System.Drawing.Point(315, 341)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(20, 20)
        Me.TextBox221.TabIndex = 220
        Me.TextBox221.Text = "EE"
        '
        'TextBox222
        '
        Me.TextBox222.Location = New System.Drawing.Point(341, 341)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(20, 20)
        Me.TextBox222.TabIndex = 221
        Me.TextBox222.Text = "EE"
        '
        'TextBox223
        '
        Me.TextBox223.Location = New System.Drawing.Point(367, 341)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(20, 20)
        Me.TextBox223.TabIndex = 222
        Me.TextBox223.Text = "EE"
        '
        'TextBox224
        '
        Me.TextBox224.Location = New System.Drawing.Point(393, 341)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(20, 20)
        Me.TextBox224.TabIndex = 223
        Me.TextBox224.Text = "EE"
        '
        'TextBox225
        '
        Me.TextBox225.Location = New System.Drawing.Point(3, 367)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(20, 20)
        Me.TextBox225.TabIndex = 224
        Me.TextBox225.Text = "EE"
        '
        'TextBox226
        '
        Me.TextBox226.Location = New System.Drawing.Point(29, 367)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(20, 20)
        Me.TextBox226.TabIndex = 225
        Me.TextBox226.Text = "EE"
        '
        'TextBox227
        '
        Me.TextBox227.Location = New System.Drawing.Point(55, 367)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(20, 20)
        Me.TextBox227.TabIndex = 226
        Me.TextBox227.Text = "EE"
        '
        'TextBox228
        '
        Me.TextBox228.Location = New System.Drawing.Point(81, 367)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(20, 20)
        Me.TextBox228.TabIndex = 227
        Me.TextBox228.Text = "EE"
        '
        'TextBox229
        '
        Me.TextBox229.Location = New System.Drawing.Point(107, 367)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(20, 20)
        Me.TextBox229.TabIndex = 228
        Me.TextBox229.Text = "EE"
        '
        'TextBox230
        '
        Me.TextBox230.Location = New System.Drawing.Point(133, 367)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(20, 20)
        Me.TextBox230.TabIndex = 229
        Me.TextBox230.Text = "EE"
        '
        'TextBox231
        '
        Me.TextBox231.Location = New System.Drawing.Point(159, 367)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(20, 20)
        Me.TextBox231.TabIndex = 230
        Me.TextBox231.Text = "EE"
        '
        'TextBox232
        '
        Me.TextBox232.Location = New System.Drawing.Point(185, 367)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(20, 20)
        Me.TextBox232.TabIndex = 231
        Me.TextBox232.Text = "EE"
        '
        'TextBox233
        '
        Me.TextBox233.Location = New System.Drawing.Point(211, 367)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(20, 20)
        Me.TextBox233.TabIndex = 232
        Me.TextBox233.Text = "EE"
        '
        'TextBox234
        '
        Me.TextBox234.Location = New System.Drawing.Point(237, 367)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(20, 20)
        Me.TextBox234.TabIndex = 233
        Me.TextBox234.Text = "EE"
        '
        'TextBox235
        '
        Me.TextBox235.Location = New System.Drawing.Point(263, 367)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(20, 20)
        Me.TextBox235.TabIndex = 234
        Me.TextBox235.Text = "EE"
        '
        'TextBox236
        '
        Me.TextBox236.Location = New System.Drawing.Point(289, 367)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(20, 20)
        Me.TextBox236.TabIndex = 235
        Me.TextBox236.Text = "EE"
        '
        'TextBox237
        '
        Me.TextBox237.Location = New System.Drawing.Point(315, 367)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(20, 20)
        Me.TextBox237.TabIndex = 236
        Me.TextBox237.Text = "EE"
        '
        'TextBox238
        '
        Me.TextBox238.Location = New System.Drawing.Point(341, 367)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(20, 20)
        Me.TextBox238.TabIndex = 237
        Me.TextBox238.Text = "EE"
        '
        'TextBox239
        '
        Me.TextBox239.Location = New System.Drawing.Point(367, 367)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(20, 20)
        Me.TextBox239.TabIndex = 238
        Me.TextBox239.Text = "EE"
        '
        'TextBox240
        '
        Me.TextBox240.Location = New System.Drawing.Point(393, 367)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(20, 20)
        Me.TextBox240.TabIndex = 239
        Me.TextBox240.Text = "EE"
        '
        'TextBox241
        '
        Me.TextBox241.Location = New System.Drawing.Point(3, 393)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(20, 20)
        Me.TextBox241.TabIndex = 240
        Me.TextBox241.Text = "EE"
        '
        'TextBox242
        '
        Me.TextBox242.Location = New System.Drawing.Point(29, 393)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(20, 20)
        Me.TextBox242.TabIndex = 241
        Me.TextBox242.Text = "EE"
        '
        'TextBox243
        '
        Me.TextBox243.Location = New System.Drawing.Point(55, 393)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(20, 20)
        Me.TextBox243.TabIndex = 242
        Me.TextBox243.Text = "EE"
        '
        'TextBox244
        '
        Me.TextBox244.Location = New System.Drawing.Point(81, 393)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(20, 20)
        Me.TextBox244.TabIndex = 243
        Me.TextBox244.Text = "EE"
        '
        'TextBox245
        '
        Me.TextBox245.Location = New System.Drawing.Point(107, 393)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(20, 20)
        Me.TextBox245.TabIndex = 244
        Me.TextBox245.Text = "EE"
        '
        'TextBox246
        '
        Me.TextBox246.Location = New System.Drawing.Point(133, 393)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(20, 20)
        Me.TextBox246.TabIndex = 245
        Me.TextBox246.Text = "EE"
        '
        'TextBox247
        '
        Me.TextBox247.Location = New System.Drawing.Point(159, 393)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(20, 20)
        Me.TextBox247.TabIndex = 246
        Me.TextBox247.Text = "EE"
        '
        'TextBox248
        '
        Me.TextBox248.Location = New System.Drawing.Point(185, 393)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(20, 20)
        Me.TextBox248.TabIndex = 247
        Me.TextBox248.Text = "EE"
        '
        'TextBox249
        '
        Me.TextBox249.Location = New System.Drawing.Point(211, 393)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(20, 20)
        Me.TextBox249.TabIndex = 248
        Me.TextBox249.Text = "EE"
        '
        'TextBox250
        '
        Me.TextBox250.Location = New System.Drawing.Point(237, 393)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(20, 20)
        Me.TextBox250.TabIndex = 249
        Me.TextBox250.Text = "EE"
        '
        'TextBox251
        '
        Me.TextBox251.Location = New System.Drawing.Point(263, 393)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(20, 20)
        Me.TextBox251.TabIndex = 250
        Me.TextBox251.Text = "EE"
        '
        'TextBox252
        '
        Me.TextBox252.Location = New System.Drawing.Point(289, 393)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(20, 20)
        Me.TextBox252.TabIndex = 251
        Me.TextBox252.Text = "EE"
        '
        'TextBox253
        '
        Me.TextBox253.Location = New System.Drawing.Point(315, 393)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(20, 20)
        Me.TextBox253.TabIndex = 252
        Me.TextBox253.Text = "EE"
        '
        'TextBox254
        '
        Me.TextBox254.Location = New System.Drawing.Point(341, 393)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(20, 20)
        Me.TextBox254.TabIndex = 253
        Me.TextBox254.Text = "EE"
        '
        'TextBox255
        '
        Me.TextBox255.Location = New System.Drawing.Point(367, 393)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(20, 20)
        Me.TextBox255.TabIndex = 254
        Me.TextBox255.Text = "EE"
        '
        'TextBox256
        '
        Me.TextBox256.Location = New System.Drawing.Point(393, 393)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(20, 20)
        Me.TextBox256.TabIndex = 255
        Me.TextBox256.Text = "EE"
        '
        'TextBox257
        '
        Me.TextBox257.Location = New System.Drawing.Point(3, 419)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(20, 20)
        Me.TextBox257.TabIndex = 256
        Me.TextBox257.Text = "EE"
        '
        'TextBox258
        '
        Me.TextBox258.Location = New System.Drawing.Point(29, 419)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(20, 20)
        Me.TextBox258.TabIndex = 257
        Me.TextBox258.Text = "EE"
        '
        'TextBox259
        '
        Me.TextBox259.Location = New System.Drawing.Point(55, 419)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(20, 20)
        Me.TextBox259.TabIndex = 258
        Me.TextBox259.Text = "EE"
        '
        'TextBox260
        '
        Me.TextBox260.Location = New System.Drawing.Point(81, 419)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(20, 20)
        Me.TextBox260.TabIndex = 259
        Me.TextBox260.Text = "EE"
        '
        'TextBox261
        '
        Me.TextBox261.Location = New System.Drawing.Point(107, 419)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(20, 20)
        Me.TextBox261.TabIndex = 260
        Me.TextBox261.Text = "EE"
        '
        'TextBox262
        '
        Me.TextBox262.Location = New System.Drawing.Point(133, 419)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(20, 20)
        Me.TextBox262.TabIndex = 261
        Me.TextBox262.Text = "EE"
        '
        'TextBox263
        '
        Me.TextBox263.Location = New System.Drawing.Point(159, 419)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(20, 20)
        Me.TextBox263.TabIndex = 262
        Me.TextBox263.Text = "EE"
        '
        'TextBox264
        '
        Me.TextBox264.Location = New System.Drawing.Point(185, 419)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(20, 20)
        Me.TextBox264.TabIndex = 263
        Me.TextBox264.Text = "EE"
        '
        'TextBox265
        '
        Me.TextBox265.Location = New System.Drawing.Point(211, 419)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(20, 20)
        Me.TextBox265.TabIndex = 264
        Me.TextBox265.Text = "EE"
        '
        'TextBox266
        '
        Me.TextBox266.Location = New System.Drawing.Point(237, 419)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(20, 20)
        Me.TextBox266.TabIndex = 265
        Me.TextBox266.Text = "EE"
        '
        'TextBox267
        '
        Me.TextBox267.Location = New System.Drawing.Point(263, 419)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(20, 20)
        Me.TextBox267.TabIndex = 266
        Me.TextBox267.Text = "EE"
        '
        'TextBox268
        '
        Me.TextBox268.Location = New System.Drawing.Point(289, 419)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(20, 20)
        Me.TextBox268.TabIndex = 267
        Me.TextBox268.Text = "EE"
        '
        'TextBox269
        '
        Me.TextBox269.Location = New System.Drawing.Point(315, 419)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(20, 20)
        Me.TextBox269.TabIndex = 268
        Me.TextBox269.Text = "EE"
        '
        'TextBox270
        '
        Me.TextBox270.Location = New System.Drawing.Point(341, 419)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(20, 20)
        Me.TextBox270.TabIndex = 269
        Me.TextBox270.Text = "EE"
        '
        'TextBox271
        '
        Me.TextBox271.Location = New System.Drawing.Point(367, 419)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New System.Drawing.Size(20, 20)
        Me.TextBox271.TabIndex = 270
        Me.TextBox271.Text = "EE"
        '
        'TextBox272
        '
        Me.TextBox272.Location = New System.Drawing.Point(393, 419)
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New System.Drawing.Size(20, 20)
        Me.TextBox272.TabIndex = 271
        Me.TextBox272.Text = "EE"
        '
        'TextBox273
        '
        Me.TextBox273.Location = New System.Drawing.Point(3, 445)
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New System.Drawing.Size(20, 20)
        Me.TextBox273.TabIndex = 272
        Me.TextBox273.Text = "EE"
        '
        'TextBox274
        '
        Me.TextBox274.Location = New System.Drawing.Point(29, 445)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New System.Drawing.Size(20, 20)
        Me.TextBox274.TabIndex = 273
        Me.TextBox274.Text = "EE"
        '
        'TextBox275
        '
        Me.TextBox275.Location = New System.Drawing.Point(55, 445)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New System.Drawing.Size(20, 20)
        Me.TextBox275.TabIndex = 274
        Me.TextBox275.Text = "EE"
        '
        'TextBox276
        '
        Me.TextBox276.Location = New System.Drawing.Point(81, 445)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New System.Drawing.Size(20, 20)
        Me.TextBox276.TabIndex = 275
        Me.TextBox276.Text = "EE"
        '
        'TextBox277
        '
        Me.TextBox277.Location = New System.Drawing.Point(107, 445)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(20, 20)
        Me.TextBox277.TabIndex = 276
        Me.TextBox277.Text = "EE"
        '
        'TextBox278
        '
        Me.TextBox278.Location = New System.Drawing.Point(133, 445)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New System.Drawing.Size(20, 20)
        Me.TextBox278.TabIndex = 277
        Me.TextBox278.Text = "EE"
        '
        'TextBox279
        '
        Me.TextBox279.Location = New System.Drawing.Point(159, 445)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New System.Drawing.Size(20, 20)
        Me.TextBox279.TabIndex = 278
        Me.TextBox279.Text = "EE"
        '
        'TextBox280
        '
        Me.TextBox280.Location = New System.Drawing.Point(185, 445)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New System.Drawing.Size(20, 20)
        Me.TextBox280.TabIndex = 279
        Me.TextBox280.Text = "EE"
        '
        'TextBox281
        '
        Me.TextBox281.Location = New System.Drawing.Point(211, 445)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(20, 20)
        Me.TextBox281.TabIndex = 280
        Me.TextBox281.Text = "EE"
        '
        'TextBox282
        '
        Me.TextBox282.Location = New System.Drawing.Point(237, 445)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New System.Drawing.Size(20, 20)
        Me.TextBox282.TabIndex = 281
        Me.TextBox282.Text = "EE"
        '
        'TextBox283
        '
        Me.TextBox283.Location = New System.Drawing.Point(263, 445)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(20, 20)
        Me.TextBox283.TabIndex = 282
        Me.TextBox283.Text = "EE"
        '
        'TextBox284
        '
        Me.TextBox284.Location = New System.Drawing.Point(289, 445)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New System.Drawing.Size(20, 20)
        Me.TextBox284.TabIndex = 283
        Me.TextBox284.Text = "EE"
        '
        'TextBox285
        '
        Me.TextBox285.Location = New System.Drawing.Point(315, 445)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(20, 20)
        Me.TextBox285.TabIndex = 284
        Me.TextBox285.Text = "EE"
        '
        'TextBox286
        '
        Me.TextBox286.Location = New System.Drawing.Point(341, 445)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(20, 20)
        Me.TextBox286.TabIndex = 285
        Me.TextBox286.Text = "EE"
        '
        'TextBox287
        '
        Me.TextBox287.Location = New System.Drawing.Point(367, 445)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(20, 20)
        Me.TextBox287.TabIndex = 286
        Me.TextBox287.Text = "EE"
        '
        'TextBox288
        '
        Me.TextBox288.Location = New System.Drawing.Point(393, 445)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(20, 20)
        Me.TextBox288.TabIndex = 287
        Me.TextBox288.Text = "EE"
        '
        'TextBox289
        '
        Me.TextBox289.Location = New System.Drawing.Point(3, 471)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New System.Drawing.Size(20, 20)
        Me.TextBox289.TabIndex = 288
        Me.TextBox289.Text = "EE"
        '
        'TextBox290
        '
        Me.TextBox290.Location = New System.Drawing.Point(29, 471)
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New System.Drawing.Size(20, 20)
        Me.TextBox290.TabIndex = 289
        Me.TextBox290.Text = "EE"
        '
        'TextBox291
        '
        Me.TextBox291.Location = New System.Drawing.Point(55, 471)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New System.Drawing.Size(20, 20)
        Me.TextBox291.TabIndex = 290
        Me.TextBox291.Text = "EE"
        '
        'TextBox292
        '
        Me.TextBox292.Location = New System.Drawing.Point(81, 471)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New System.Drawing.Size(20, 20)
        Me.TextBox292.TabIndex = 291
        Me.TextBox292.Text = "EE"
        '
        'TextBox293
        '
        Me.TextBox293.Location = New System.Drawing.Point(107, 471)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New System.Drawing.Size(20, 20)
        Me.TextBox293.TabIndex = 292
        Me.TextBox293.Text = "EE"
        '
        'TextBox294
        '
        Me.TextBox294.Location = New System.Drawing.Point(133, 471)
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New System.Drawing.Size(20, 20)
        Me.TextBox294.TabIndex = 293
        Me.TextBox294.Text = "EE"
        '
        'TextBox295
        '
        Me.TextBox295.Location = New System.Drawing.Point(159, 471)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New System.Drawing.Size(20, 20)
        Me.TextBox295.TabIndex = 294
        Me.TextBox295.Text = "EE"
        '
        'TextBox296
        '
        Me.TextBox296.Location = New System.Drawing.Point(185, 471)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New System.Drawing.Size(20, 20)
        Me.TextBox296.TabIndex = 295
        Me.TextBox296.Text = "EE"
        '
        'TextBox297
        '
        Me.TextBox297.Location = New System.Drawing.Point(211, 471)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New System.Drawing.Size(20, 20)
        Me.TextBox297.TabIndex = 296
        Me.TextBox297.Text = "EE"
        '
        'TextBox298
        '
        Me.TextBox298.Location = New System.Drawing.Point(237, 471)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New System.Drawing.Size(20, 20)
        Me.TextBox298.TabIndex = 297
        Me.TextBox298.Text = "EE"
        '
        'TextBox299
        '
        Me.TextBox299.Location = New System.Drawing.Point(263, 471)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New System.Drawing.Size(20, 20)
        Me.TextBox299.TabIndex = 298
        Me.TextBox299.Text = "EE"
        '
        'TextBox300
        '
        Me.TextBox300.Location = New System.Drawing.Point(289, 471)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New System.Drawing.Size(20, 20)
        Me.TextBox300.TabIndex = 299
        Me.TextBox300.Text = "EE"
        '
        'TextBox301
        '
        Me.TextBox301.Location = New System.Drawing.Point(315, 471)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(20, 20)
        Me.TextBox301.TabIndex = 300
        Me.TextBox301.Text = "EE"
        '
        'TextBox302
        '
        Me.TextBox302.Location = New System.Drawing.Point(341, 471)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(20, 20)
        Me.TextBox302.TabIndex = 301
        Me.TextBox302.Text = "EE"
        '
        'TextBox303
        '
        Me.TextBox303.Location = New System.Drawing.Point(367, 471)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(20, 20)
        Me.TextBox303.TabIndex = 302
        Me.TextBox303.Text = "EE"
        '
        'TextBox304
        '
        Me.TextBox304.Location = New System.Drawing.Point(393, 471)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(20, 20)
        Me.TextBox304.TabIndex = 303
        Me.TextBox304.Text = "EE"
        '
        'TextBox305
        '
        Me.TextBox305.Location = New System.Drawing.Point(3, 497)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(20, 20)
        Me.TextBox305.TabIndex = 304
        Me.TextBox305.Text = "EE"
        '
        'TextBox306
        '
        Me.TextBox306.Location = New System.Drawing.Point(29, 497)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(20, 20)
        Me.TextBox306.TabIndex = 305
        Me.TextBox306.Text = "EE"
        '
        'TextBox307
        '
        Me.TextBox307.Location = New System.Drawing.Point(55, 497)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(20, 20)
        Me.TextBox307.TabIndex = 306
        Me.TextBox307.Text = "EE"
        '
        'TextBox308
        '
        Me.TextBox308.Location = New System.Drawing.Point(81, 497)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(20, 20)
        Me.TextBox308.TabIndex = 307
        Me.TextBox308.Text = "EE"
        '
        'TextBox309
        '
        Me.TextBox309.Location = New System.Drawing.Point(107, 497)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(20, 20)
        Me.TextBox309.TabIndex = 308
        Me.TextBox309.Text = "EE"
        '
        'TextBox310
        '
        Me.TextBox310.Location = New System.Drawing.Point(133, 497)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(20, 20)
        Me.TextBox310.TabIndex = 309
        Me.TextBox310.Text = "EE"
        '
        'TextBox311
        '
        Me.TextBox311.Location = New System.Drawing.Point(159, 497)
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New System.Drawing.Size(20, 20)
        Me.TextBox311.TabIndex = 310
        Me.TextBox311.Text = "EE"
        '
        'TextBox312
        '
        Me.TextBox312.Location = New System.Drawing.Point(185, 497)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New System.Drawing.Size(20, 20)
        Me.TextBox312.TabIndex = 311
        Me.TextBox312.Text = "EE"
        '
        'TextBox313
        '
        Me.TextBox313.Location = New System.Drawing.Point(211, 497)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(20, 20)
        Me.TextBox313.TabIndex = 312
        Me.TextBox313.Text = "EE"
        '
        'TextBox314
        '
        Me.TextBox314.Location = New System.Drawing.Point(237, 497)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New System.Drawing.Size(20, 20)
        Me.TextBox314.TabIndex = 313
        Me.TextBox314.Text = "EE"
        '
        'TextBox315
        '
        Me.TextBox315.Location = New System.Drawing.Point(263, 497)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New System.Drawing.Size(20, 20)
        Me.TextBox315.TabIndex = 314
        Me.TextBox315.Text = "EE"
        '
        'TextBox316
        '
        Me.TextBox316.Location = New System.Drawing.Point(289, 497)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(20, 20)
        Me.TextBox316.TabIndex = 315
        Me.TextBox316.Text = "EE"
        '
        'TextBox317
        '
        Me.TextBox317.Location = New System.Drawing.Point(315, 497)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(20, 20)
        Me.TextBox317.TabIndex = 316
        Me.TextBox317.Text = "EE"
        '
        'TextBox318
        '
        Me.TextBox318.Location = New System.Drawing.Point(341, 497)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(20, 20)
        Me.TextBox318.TabIndex = 317
        Me.TextBox318.Text = "EE"
        '
        'TextBox319
        '
        Me.TextBox319.Location = New System.Drawing.Point(367, 497)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(20, 20)
        Me.TextBox319.TabIndex = 318
        Me.TextBox319.Text = "EE"
        '
        'TextBox320
        '
        Me.TextBox320.Location = New System.Drawing.Point(393, 497)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(20, 20)
        Me.TextBox320.TabIndex = 319
        Me.TextBox320.Text = "EE"
        '
        'TextBox321
        '
        Me.TextBox321.Location = New System.Drawing.Point(3, 523)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(20, 20)
        Me.TextBox321.TabIndex = 320
        Me.TextBox321.Text = "EE"
        '
        'TextBox322
        '
        Me.TextBox322.Location = New System.Drawing.Point(29, 523)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(20, 20)
        Me.TextBox322.TabIndex = 321
        Me.TextBox322.Text = "EE"
        '
        'TextBox323
        '
        Me.TextBox323.Location = New System.Drawing.Point(55, 523)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(20, 20)
        Me.TextBox323.TabIndex = 322
        Me.TextBox323.Text = "EE"
        '
        'TextBox324
        '
        Me.TextBox324.Location = New System.Drawing.Point(81, 523)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(20, 20)
        Me.TextBox324.TabIndex = 323
        Me.TextBox324.Text = "EE"
        '
        'TextBox325
        '
        Me.TextBox325.Location = New System.Drawing.Point(107, 523)
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New System.Drawing.Size(20, 20)
        Me.TextBox325.TabIndex = 324
        Me.TextBox325.Text = "EE"
        '
        'TextBox326
        '
        Me.TextBox326.Location = New System.Drawing.Point(133, 523)
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New System.Drawing.Size(20, 20)
        Me.TextBox326.TabIndex = 325
        Me.TextBox326.Text = "EE"
        '
        'TextBox327
        '
        Me.TextBox327.Location = New System.Drawing.Point(159, 523)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New System.Drawing.Size(20, 20)
        Me.TextBox327.TabIndex = 326
        Me.TextBox327.Text = "EE"
        '
        'TextBox328
        '
        Me.TextBox328.Location = New System.Drawing.Point(185, 523)
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New System.Drawing.Size(20, 20)
        Me.TextBox328.TabIndex = 327
        Me.TextBox328.Text = "EE"
        '
        'TextBox329
        '
        Me.TextBox329.Location = New System.Drawing.Point(211, 523)
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New System.Drawing.Size(20, 20)
        Me.TextBox329.TabIndex = 328
        Me.TextBox329.Text = "EE"
        '
        'TextBox330
        '
        Me.TextBox330.Location = New System.Drawing.Point(237, 523)
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New System.Drawing.Size(20, 20)
        Me.TextBox330.TabIndex = 329
        Me.TextBox330.Text = "EE"
        '
        'TextBox331
        '
        Me.TextBox331.Location = New System.Drawing.Point(263, 523)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New System.Drawing.Size(20, 20)
        Me.TextBox331.TabIndex = 330
        Me.TextBox331.Text = "EE"
    End Sub

End Class
End Namespace
