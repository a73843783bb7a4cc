using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
namespace RosettaExtra
{
	public partial class Dialog3 : System.Windows.Forms.Form
	{

		internal virtual System.Windows.Forms.ToolTip ToolTip1 {
			get
			{
				return _ToolTip1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolTip1 = value;
			}
		}

		internal virtual System.Windows.Forms.ToolTip ToolTip2 {
			get
			{
				return _ToolTip2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolTip2 = value;
			}
		}
		internal virtual System.Windows.Forms.SplitContainer SplitContainer1 {
			get
			{
				return _SplitContainer1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.TableLayoutPanelSeisuu_MouseEnter;
				if (_SplitContainer1 != null)
				{
					_SplitContainer1.Panel1.MouseEnter -= obj;
				}

				_SplitContainer1 = value;
				if (_SplitContainer1 != null)
				{
					_SplitContainer1.Panel1.MouseEnter += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.TableLayoutPanel TableLayoutPanel41 {
			get
			{
				return _TableLayoutPanel41;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.TableLayoutPanelSeisuu_MouseEnter;
				if (_TableLayoutPanel41 != null)
				{
					_TableLayoutPanel41.MouseEnter -= obj;
				}

				_TableLayoutPanel41 = value;
				if (_TableLayoutPanel41 != null)
				{
					_TableLayoutPanel41.MouseEnter += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Label Label673 {
			get
			{
				return _Label673;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label673 = value;
			}
		}

		internal virtual System.Windows.Forms.Panel Panel3 {
			get
			{
				return _Panel3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel3 = value;
			}
		}

		internal virtual System.Windows.Forms.TableLayoutPanel TableLayoutPanel33 {
			get
			{
				return _TableLayoutPanel33;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.TableLayoutPanelSeisuu_MouseEnter;
				if (_TableLayoutPanel33 != null)
				{
					_TableLayoutPanel33.MouseEnter -= obj;
				}

				_TableLayoutPanel33 = value;
				if (_TableLayoutPanel33 != null)
				{
					_TableLayoutPanel33.MouseEnter += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Label Label1283 {
			get
			{
				return _Label1283;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1283 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1282 {
			get
			{
				return _Label1282;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1282 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1281 {
			get
			{
				return _Label1281;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1281 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1280 {
			get
			{
				return _Label1280;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1280 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1279 {
			get
			{
				return _Label1279;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1279 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1278 {
			get
			{
				return _Label1278;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1278 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1277 {
			get
			{
				return _Label1277;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1277 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1276 {
			get
			{
				return _Label1276;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1276 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1275 {
			get
			{
				return _Label1275;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1275 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1274 {
			get
			{
				return _Label1274;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1274 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1273 {
			get
			{
				return _Label1273;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1273 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1272 {
			get
			{
				return _Label1272;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1272 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1271 {
			get
			{
				return _Label1271;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1271 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1270 {
			get
			{
				return _Label1270;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1270 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1269 {
			get
			{
				return _Label1269;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1269 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1268 {
			get
			{
				return _Label1268;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1268 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1267 {
			get
			{
				return _Label1267;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1267 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1266 {
			get
			{
				return _Label1266;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1266 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1265 {
			get
			{
				return _Label1265;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1265 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label615 {
			get
			{
				return _Label615;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label615 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1264 {
			get
			{
				return _Label1264;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1264 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label614 {
			get
			{
				return _Label614;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label614 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label613 {
			get
			{
				return _Label613;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label613 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1262 {
			get
			{
				return _Label1262;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1262 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1260 {
			get
			{
				return _Label1260;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1260 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1258 {
			get
			{
				return _Label1258;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1258 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1257 {
			get
			{
				return _Label1257;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1257 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1253 {
			get
			{
				return _Label1253;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1253 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1252 {
			get
			{
				return _Label1252;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1252 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1251 {
			get
			{
				return _Label1251;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1251 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1249 {
			get
			{
				return _Label1249;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1249 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1247 {
			get
			{
				return _Label1247;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1247 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1246 {
			get
			{
				return _Label1246;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1246 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1243 {
			get
			{
				return _Label1243;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1243 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1242 {
			get
			{
				return _Label1242;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1242 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1239 {
			get
			{
				return _Label1239;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1239 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1238 {
			get
			{
				return _Label1238;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1238 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1235 {
			get
			{
				return _Label1235;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1235 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1234 {
			get
			{
				return _Label1234;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1234 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1231 {
			get
			{
				return _Label1231;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1231 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1230 {
			get
			{
				return _Label1230;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1230 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1225 {
			get
			{
				return _Label1225;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1225 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1223 {
			get
			{
				return _Label1223;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1223 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1222 {
			get
			{
				return _Label1222;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1222 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1219 {
			get
			{
				return _Label1219;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1219 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1217 {
			get
			{
				return _Label1217;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1217 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1216 {
			get
			{
				return _Label1216;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1216 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1213 {
			get
			{
				return _Label1213;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1213 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1211 {
			get
			{
				return _Label1211;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1211 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1210 {
			get
			{
				return _Label1210;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1210 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1207 {
			get
			{
				return _Label1207;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1207 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1208 {
			get
			{
				return _Label1208;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1208 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1209 {
			get
			{
				return _Label1209;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1209 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1206 {
			get
			{
				return _Label1206;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1206 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1205 {
			get
			{
				return _Label1205;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1205 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1204 {
			get
			{
				return _Label1204;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1204 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1203 {
			get
			{
				return _Label1203;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1203 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1202 {
			get
			{
				return _Label1202;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1202 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1201 {
			get
			{
				return _Label1201;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1201 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1200 {
			get
			{
				return _Label1200;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1200 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1198 {
			get
			{
				return _Label1198;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1198 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1199 {
			get
			{
				return _Label1199;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1199 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1197 {
			get
			{
				return _Label1197;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1197 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1196 {
			get
			{
				return _Label1196;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1196 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1194 {
			get
			{
				return _Label1194;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1194 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1195 {
			get
			{
				return _Label1195;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1195 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1193 {
			get
			{
				return _Label1193;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1193 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1192 {
			get
			{
				return _Label1192;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1192 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1190 {
			get
			{
				return _Label1190;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1190 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1191 {
			get
			{
				return _Label1191;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1191 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1189 {
			get
			{
				return _Label1189;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1189 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1188 {
			get
			{
				return _Label1188;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1188 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1187 {
			get
			{
				return _Label1187;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1187 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1186 {
			get
			{
				return _Label1186;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1186 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1185 {
			get
			{
				return _Label1185;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1185 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1184 {
			get
			{
				return _Label1184;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1184 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1183 {
			get
			{
				return _Label1183;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1183 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1182 {
			get
			{
				return _Label1182;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1182 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1181 {
			get
			{
				return _Label1181;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1181 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1180 {
			get
			{
				return _Label1180;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1180 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1179 {
			get
			{
				return _Label1179;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1179 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1178 {
			get
			{
				return _Label1178;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1178 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1177 {
			get
			{
				return _Label1177;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1177 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1176 {
			get
			{
				return _Label1176;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1176 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1174 {
			get
			{
				return _Label1174;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1174 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1173 {
			get
			{
				return _Label1173;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1173 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1172 {
			get
			{
				return _Label1172;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1172 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1171 {
			get
			{
				return _Label1171;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1171 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1170 {
			get
			{
				return _Label1170;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1170 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1169 {
			get
			{
				return _Label1169;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1169 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1168 {
			get
			{
				return _Label1168;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1168 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1167 {
			get
			{
				return _Label1167;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1167 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1166 {
			get
			{
				return _Label1166;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1166 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1165 {
			get
			{
				return _Label1165;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1165 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1164 {
			get
			{
				return _Label1164;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1164 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1163 {
			get
			{
				return _Label1163;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1163 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1162 {
			get
			{
				return _Label1162;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1162 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1161 {
			get
			{
				return _Label1161;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1161 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1160 {
			get
			{
				return _Label1160;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1160 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1159 {
			get
			{
				return _Label1159;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1159 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1158 {
			get
			{
				return _Label1158;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1158 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1157 {
			get
			{
				return _Label1157;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1157 = value;
			}
		}
	}
}
