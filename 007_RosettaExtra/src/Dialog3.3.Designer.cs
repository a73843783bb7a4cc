using System.Windows.Forms;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;
namespace RosettaExtra
{
    public partial class Dialog3 : System.Windows.Forms.Form
    {

        #region Fields
        private Label _Label1175;

        #endregion
        #region Fields
        private Label _Label1147;

        #endregion
        #region Fields
        private Label _Label899;

        #endregion
        #region Fields
        private Label _Label1224;

        #endregion
        #region Fields
        private Label _Label1301;

        #endregion
        #region Fields
        private Label _Label1299;
        #endregion

        #region Fields
        private Label _Label1298;
        #endregion

        #region Fields
        private Label _Label1297;
        #endregion

        #region Fields
        private Label _Label1296;
        #endregion

        #region Fields
        private Label _Label1295;
        #endregion

        #region Fields
        private Label _Label1294;
        #endregion

        #region Fields
        private Label _Label1293;
        #endregion

        #region Fields
        private Label _Label1292;
        #endregion

        #region Fields
        private Label _Label1291;
        #endregion

        #region Fields
        private Label _Label1290;
        #endregion

        #region Fields
        private Label _Label996;
        #endregion

        #region Fields
        private Label _Label1289;
        #endregion

        #region Fields
        private Label _Label1288;
        #endregion

        #region Fields
        private Label _Label1287;
        #endregion

        #region Fields
        private Label _Label1286;
        #endregion

        #region Fields
        private Label _Label1285;
        #endregion

        #region Fields
        private Label _Label1284;
        #endregion

        #region Fields
        private Label _Label900;
        #endregion

        #region Fields
        private Label _Label963;
        #endregion

        #region Fields
        private Label _Label962;
        #endregion

        #region Fields
        private Label _Label960;
        #endregion

        #region Fields
        private Label _Label961;
        #endregion

        #region Fields
        private Label _Label958;
        #endregion

        #region Fields
        private Label _Label959;
        #endregion

        #region Fields
        private Label _Label957;
        #endregion

        #region Fields
        private Label _Label956;
        #endregion

        #region Fields
        private Label _Label955;
        #endregion

        #region Fields
        private Label _Label954;
        #endregion

        #region Fields
        private Label _Label953;
        #endregion

        #region Fields
        private Label _Label952;
        #endregion

        #region Fields
        private Label _Label951;
        #endregion

        #region Fields
        private Label _Label950;
        #endregion

        #region Fields
        private Label _Label949;
        #endregion

        #region Fields
        private Label _Label947;
        #endregion

        #region Fields
        private Label _Label946;
        #endregion

        #region Fields
        private Label _Label945;
        #endregion

        #region Fields
        private Label _Label944;
        #endregion

        #region Fields
        private Label _Label943;
        #endregion

        #region Fields
        private Label _Label942;
        #endregion

        #region Fields
        private Label _Label941;
        #endregion

        #region Fields
        private Label _Label940;
        #endregion

        #region Fields
        private Label _Label939;
        #endregion

        #region Fields
        private Label _Label937;
        #endregion

        #region Fields
        private Label _Label935;
        #endregion

        #region Fields
        private Label _Label934;
        #endregion

        #region Fields
        private Label _Label933;
        #endregion

        #region Fields
        private Label _Label749;
        #endregion

        #region Fields
        private Label _Label748;
        #endregion

        #region Fields
        private Label _Label732;
        #endregion

        #region Fields
        private Label _Label747;
        #endregion

        #region Fields
        private Label _Label743;
        #endregion

        #region Fields
        private Label _Label746;
        #endregion

        #region Fields
        private Label _Label727;
        #endregion

        #region Fields
        private Label _Label744;
        #endregion

        #region Fields
        private Label _Label742;
        #endregion

        #region Fields
        private Label _Label730;
        #endregion

        #region Fields
        private Label _Label741;
        #endregion

        #region Fields
        private Label _Label726;
        #endregion

        #region Fields
        private Label _Label731;
        #endregion

        #region Fields
        private Label _Label729;
        #endregion

        #region Fields
        private Label _Label725;
        #endregion

        #region Fields
        private Label _Label724;
        #endregion

        #region Fields
        private Label _Label672;
        #endregion

        #region Fields
        private Label _Label723;
        #endregion

        #region Fields
        private Label _Label647;
        #endregion

        #region Fields
        private Label _Label722;
        #endregion

        #region Fields
        private Label _Label646;
        #endregion

        #region Fields
        private Label _Label721;
        #endregion

        #region Fields
        private Label _Label638;
        #endregion

        #region Fields
        private Label _Label720;
        #endregion

        #region Fields
        private Label _Label645;
        #endregion

        #region Fields
        private Label _Label719;
        #endregion

        #region Fields
        private Label _Label644;
        #endregion

        #region Fields
        private Label _Label718;
        #endregion

        #region Fields
        private Label _Label643;
        #endregion

        #region Fields
        private Label _Label717;
        #endregion

        #region Fields
        private Label _Label641;
        #endregion

        #region Fields
        private Label _Label716;
        #endregion

        #region Fields
        private Label _Label639;
        #endregion

        #region Fields
        private Label _Label637;
        #endregion

        #region Fields
        private Label _Label651;
        #endregion

        #region Fields
        private Label _Label636;
        #endregion

        #region Fields
        private Label _Label653;
        #endregion

        #region Fields
        private Label _Label635;
        #endregion

        #region Fields
        private Label _Label854;
        #endregion

        #region Fields
        private Label _Label634;
        #endregion

        #region Fields
        private Label _Label708;
        #endregion

        #region Fields
        private Label _Label633;
        #endregion

        #region Fields
        private Label _Label842;
        #endregion

        #region Fields
        private Label _Label850;
        #endregion

        #region Fields
        private Label _Label655;
        #endregion

        #region Fields
        private Label _Label686;
        #endregion

        #region Fields
        private Label _Label657;
        #endregion

        #region Fields
        private Label _Label846;
        #endregion

        #region Fields
        private Label _Label659;
        #endregion

        #region Fields
        private Label _Label694;
        #endregion

        #region Fields
        private Label _Label712;
        #endregion

        #region Fields
        private Label _Label733;
        #endregion

        #region Fields
        private Label _Label734;
        #endregion

        #region Fields
        private Label _Label735;
        #endregion

        #region Fields
        private Label _Label736;
        #endregion

        #region Fields
        private Label _Label737;
        #endregion

        #region Fields
        private Label _Label738;
        #endregion

        #region Fields
        private Label _Label739;
        #endregion

        #region Fields
        private Label _Label740;
        #endregion

        #region Fields
        private Label _Label753;
        #endregion

        #region Fields
        private Label _Label754;
        #endregion

        #region Fields
        private Label _Label755;
        #endregion

        #region Fields
        private Label _Label756;
        #endregion

        #region Fields
        private Label _Label757;
        #endregion

        #region Fields
        private Label _Label758;

        #endregion

        internal virtual Label Label1175
        {
            get
            {
                return _Label1175;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1175 = value;
            }
        }

        internal virtual Label Label1147
        {
            get
            {
                return _Label1147;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1147 = value;
            }
        }

        internal virtual Label Label899
        {
            get
            {
                return _Label899;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label899 = value;
            }
        }

        internal virtual Label Label1224
        {
            get
            {
                return _Label1224;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1224 = value;
            }
        }

        internal virtual Label Label1301
        {
            get
            {
                return _Label1301;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1301 = value;
            }
        }

        internal virtual Label Label1299
        {
            get
            {
                return _Label1299;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1299 = value;
            }
        }

        internal virtual Label Label1298
        {
            get
            {
                return _Label1298;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1298 = value;
            }
        }

        internal virtual Label Label1297
        {
            get
            {
                return _Label1297;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1297 = value;
            }
        }

        internal virtual Label Label1296
        {
            get
            {
                return _Label1296;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1296 = value;
            }
        }

        internal virtual Label Label1295
        {
            get
            {
                return _Label1295;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1295 = value;
            }
        }

        internal virtual Label Label1294
        {
            get
            {
                return _Label1294;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1294 = value;
            }
        }

        internal virtual Label Label1293
        {
            get
            {
                return _Label1293;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1293 = value;
            }
        }

        internal virtual Label Label1292
        {
            get
            {
                return _Label1292;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1292 = value;
            }
        }

        internal virtual Label Label1291
        {
            get
            {
                return _Label1291;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1291 = value;
            }
        }

        internal virtual Label Label1290
        {
            get
            {
                return _Label1290;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1290 = value;
            }
        }

        internal virtual Label Label996
        {
            get
            {
                return _Label996;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label996 = value;
            }
        }

        internal virtual Label Label1289
        {
            get
            {
                return _Label1289;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1289 = value;
            }
        }

        internal virtual Label Label1288
        {
            get
            {
                return _Label1288;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1288 = value;
            }
        }

        internal virtual Label Label1287
        {
            get
            {
                return _Label1287;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1287 = value;
            }
        }

        internal virtual Label Label1286
        {
            get
            {
                return _Label1286;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1286 = value;
            }
        }

        internal virtual Label Label1285
        {
            get
            {
                return _Label1285;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1285 = value;
            }
        }

        internal virtual Label Label1284
        {
            get
            {
                return _Label1284;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1284 = value;
            }
        }

        internal virtual Label Label900
        {
            get
            {
                return _Label900;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label900 = value;
            }
        }

        internal virtual Label Label963
        {
            get
            {
                return _Label963;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label963 = value;
            }
        }

        internal virtual Label Label962
        {
            get
            {
                return _Label962;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label962 = value;
            }
        }

        internal virtual Label Label960
        {
            get
            {
                return _Label960;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label960 = value;
            }
        }

        internal virtual Label Label961
        {
            get
            {
                return _Label961;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label961 = value;
            }
        }

        internal virtual Label Label958
        {
            get
            {
                return _Label958;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label958 = value;
            }
        }

        internal virtual Label Label959
        {
            get
            {
                return _Label959;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label959 = value;
            }
        }

        internal virtual Label Label957
        {
            get
            {
                return _Label957;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label957 = value;
            }
        }

        internal virtual Label Label956
        {
            get
            {
                return _Label956;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label956 = value;
            }
        }

        internal virtual Label Label955
        {
            get
            {
                return _Label955;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label955 = value;
            }
        }

        internal virtual Label Label954
        {
            get
            {
                return _Label954;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label954 = value;
            }
        }

        internal virtual Label Label953
        {
            get
            {
                return _Label953;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label953 = value;
            }
        }

        internal virtual Label Label952
        {
            get
            {
                return _Label952;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label952 = value;
            }
        }

        internal virtual Label Label951
        {
            get
            {
                return _Label951;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label951 = value;
            }
        }

        internal virtual Label Label950
        {
            get
            {
                return _Label950;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label950 = value;
            }
        }

        internal virtual Label Label949
        {
            get
            {
                return _Label949;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label949 = value;
            }
        }

        internal virtual Label Label947
        {
            get
            {
                return _Label947;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label947 = value;
            }
        }

        internal virtual Label Label946
        {
            get
            {
                return _Label946;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label946 = value;
            }
        }

        internal virtual Label Label945
        {
            get
            {
                return _Label945;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label945 = value;
            }
        }

        internal virtual Label Label944
        {
            get
            {
                return _Label944;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label944 = value;
            }
        }

        internal virtual Label Label943
        {
            get
            {
                return _Label943;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label943 = value;
            }
        }

        internal virtual Label Label942
        {
            get
            {
                return _Label942;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label942 = value;
            }
        }

        internal virtual Label Label941
        {
            get
            {
                return _Label941;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label941 = value;
            }
        }

        internal virtual Label Label940
        {
            get
            {
                return _Label940;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label940 = value;
            }
        }

        internal virtual Label Label939
        {
            get
            {
                return _Label939;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label939 = value;
            }
        }

        internal virtual Label Label937
        {
            get
            {
                return _Label937;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label937 = value;
            }
        }

        internal virtual Label Label935
        {
            get
            {
                return _Label935;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label935 = value;
            }
        }

        internal virtual Label Label934
        {
            get
            {
                return _Label934;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label934 = value;
            }
        }

        internal virtual Label Label933
        {
            get
            {
                return _Label933;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label933 = value;
            }
        }

        internal virtual Label Label749
        {
            get
            {
                return _Label749;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label749 = value;
            }
        }

        internal virtual Label Label748
        {
            get
            {
                return _Label748;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label748 = value;
            }
        }

        internal virtual Label Label732
        {
            get
            {
                return _Label732;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label732 = value;
            }
        }

        internal virtual Label Label747
        {
            get
            {
                return _Label747;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label747 = value;
            }
        }

        internal virtual Label Label743
        {
            get
            {
                return _Label743;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label743 = value;
            }
        }

        internal virtual Label Label746
        {
            get
            {
                return _Label746;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label746 = value;
            }
        }

        internal virtual Label Label727
        {
            get
            {
                return _Label727;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label727 = value;
            }
        }

        internal virtual Label Label744
        {
            get
            {
                return _Label744;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label744 = value;
            }
        }

        internal virtual Label Label742
        {
            get
            {
                return _Label742;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label742 = value;
            }
        }

        internal virtual Label Label730
        {
            get
            {
                return _Label730;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label730 = value;
            }
        }

        internal virtual Label Label741
        {
            get
            {
                return _Label741;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label741 = value;
            }
        }

        internal virtual Label Label726
        {
            get
            {
                return _Label726;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label726 = value;
            }
        }

        internal virtual Label Label731
        {
            get
            {
                return _Label731;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label731 = value;
            }
        }

        internal virtual Label Label729
        {
            get
            {
                return _Label729;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label729 = value;
            }
        }

        internal virtual Label Label725
        {
            get
            {
                return _Label725;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label725 = value;
            }
        }

        internal virtual Label Label724
        {
            get
            {
                return _Label724;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label724 = value;
            }
        }

        internal virtual Label Label672
        {
            get
            {
                return _Label672;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label672 = value;
            }
        }

        internal virtual Label Label723
        {
            get
            {
                return _Label723;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label723 = value;
            }
        }

        internal virtual Label Label647
        {
            get
            {
                return _Label647;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label647 = value;
            }
        }

        internal virtual Label Label722
        {
            get
            {
                return _Label722;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label722 = value;
            }
        }

        internal virtual Label Label646
        {
            get
            {
                return _Label646;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label646 = value;
            }
        }

        internal virtual Label Label721
        {
            get
            {
                return _Label721;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label721 = value;
            }
        }

        internal virtual Label Label638
        {
            get
            {
                return _Label638;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label638 = value;
            }
        }

        internal virtual Label Label720
        {
            get
            {
                return _Label720;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label720 = value;
            }
        }

        internal virtual Label Label645
        {
            get
            {
                return _Label645;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label645 = value;
            }
        }

        internal virtual Label Label719
        {
            get
            {
                return _Label719;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label719 = value;
            }
        }

        internal virtual Label Label644
        {
            get
            {
                return _Label644;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label644 = value;
            }
        }

        internal virtual Label Label718
        {
            get
            {
                return _Label718;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label718 = value;
            }
        }

        internal virtual Label Label643
        {
            get
            {
                return _Label643;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label643 = value;
            }
        }

        internal virtual Label Label717
        {
            get
            {
                return _Label717;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label717 = value;
            }
        }

        internal virtual Label Label641
        {
            get
            {
                return _Label641;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label641 = value;
            }
        }

        internal virtual Label Label716
        {
            get
            {
                return _Label716;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label716 = value;
            }
        }

        internal virtual Label Label639
        {
            get
            {
                return _Label639;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label639 = value;
            }
        }

        internal virtual Label Label637
        {
            get
            {
                return _Label637;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label637 = value;
            }
        }

        internal virtual Label Label651
        {
            get
            {
                return _Label651;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label651 = value;
            }
        }

        internal virtual Label Label636
        {
            get
            {
                return _Label636;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label636 = value;
            }
        }

        internal virtual Label Label653
        {
            get
            {
                return _Label653;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label653 = value;
            }
        }

        internal virtual Label Label635
        {
            get
            {
                return _Label635;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label635 = value;
            }
        }

        internal virtual Label Label854
        {
            get
            {
                return _Label854;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label854 = value;
            }
        }

        internal virtual Label Label634
        {
            get
            {
                return _Label634;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label634 = value;
            }
        }

        internal virtual Label Label708
        {
            get
            {
                return _Label708;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label708 = value;
            }
        }

        internal virtual Label Label633
        {
            get
            {
                return _Label633;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label633 = value;
            }
        }

        internal virtual Label Label842
        {
            get
            {
                return _Label842;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label842 = value;
            }
        }

        internal virtual Label Label850
        {
            get
            {
                return _Label850;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label850 = value;
            }
        }

        internal virtual Label Label655
        {
            get
            {
                return _Label655;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label655 = value;
            }
        }

        internal virtual Label Label686
        {
            get
            {
                return _Label686;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label686 = value;
            }
        }

        internal virtual Label Label657
        {
            get
            {
                return _Label657;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label657 = value;
            }
        }

        internal virtual Label Label846
        {
            get
            {
                return _Label846;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label846 = value;
            }
        }

        internal virtual Label Label659
        {
            get
            {
                return _Label659;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label659 = value;
            }
        }

        internal virtual Label Label694
        {
            get
            {
                return _Label694;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label694 = value;
            }
        }

        internal virtual Label Label712
        {
            get
            {
                return _Label712;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label712 = value;
            }
        }

        internal virtual Label Label733
        {
            get
            {
                return _Label733;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label733 = value;
            }
        }

        internal virtual Label Label734
        {
            get
            {
                return _Label734;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label734 = value;
            }
        }

        internal virtual Label Label735
        {
            get
            {
                return _Label735;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label735 = value;
            }
        }

        internal virtual Label Label736
        {
            get
            {
                return _Label736;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label736 = value;
            }
        }

        internal virtual Label Label737
        {
            get
            {
                return _Label737;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label737 = value;
            }
        }

        internal virtual Label Label738
        {
            get
            {
                return _Label738;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label738 = value;
            }
        }

        internal virtual Label Label739
        {
            get
            {
                return _Label739;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label739 = value;
            }
        }

        internal virtual Label Label740
        {
            get
            {
                return _Label740;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label740 = value;
            }
        }

        internal virtual Label Label753
        {
            get
            {
                return _Label753;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label753 = value;
            }
        }

        internal virtual Label Label754
        {
            get
            {
                return _Label754;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label754 = value;
            }
        }

        internal virtual Label Label755
        {
            get
            {
                return _Label755;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label755 = value;
            }
        }

        internal virtual Label Label756
        {
            get
            {
                return _Label756;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label756 = value;
            }
        }

        internal virtual Label Label757
        {
            get
            {
                return _Label757;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label757 = value;
            }
        }

        internal virtual Label Label758
        {
            get
            {
                return _Label758;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label758 = value;
            }
        }
    }
}
