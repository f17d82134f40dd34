using Deeltallenveld_2;

namespace Deeltallenveld_2 {
    public partial class deeltallenveld_2 : global::System.Windows.Forms.Form {
        internal virtual global::System.Windows.Forms.PictureBox goedx { get { return _goedx; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _goedx = value; } }
        internal virtual global::System.Windows.Forms.PictureBox foutx { get { return _foutx; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _foutx = value; } }
        internal virtual global::System.Windows.Forms.Timer Timer100 {
            get {
                return _Timer100;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(Timer100_Tick);
                if (_Timer100 != null) {
                    _Timer100.Tick -= handler;
                }
                _Timer100 = value;
                if (_Timer100 != null) {
                    _Timer100.Tick += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Timer Timer1500 {
            get {
                return _Timer1500;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(Timer1500_Tick);
                if (_Timer1500 != null) {
                    _Timer1500.Tick -= handler;
                }
                _Timer1500 = value;
                if (_Timer1500 != null) {
                    _Timer1500.Tick += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label auteur1 { get { return _auteur1; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _auteur1 = value; } }
        internal virtual global::System.Windows.Forms.Label webstek { get { return _webstek; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _webstek = value; } }
        internal virtual global::AxWMPLib.AxWindowsMediaPlayer audio { get { return _audio; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _audio = value; } }
        internal virtual global::System.Windows.Forms.Label uit { get { return _uit; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _uit = value; } }
        internal virtual global::System.Windows.Forms.PictureBox aan { get { return _aan; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _aan = value; } }
        internal virtual global::System.Windows.Forms.Button btUit { get { return _btUit; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _btUit = value; } }
        internal virtual global::System.Windows.Forms.Button btAan { get { return _btAan; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _btAan = value; } }
        internal virtual global::System.Diagnostics.Process ProcessRapport { get { return _ProcessRapport; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _ProcessRapport = value; } }
        internal virtual global::System.Windows.Forms.Panel Panel1 { get { return _Panel1; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _Panel1 = value; } }
        internal virtual global::System.Windows.Forms.Panel Panel01 { get { return _Panel01; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _Panel01 = value; } }
        internal virtual global::System.Windows.Forms.Panel Panel1b4 { get { return _Panel1b4; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _Panel1b4 = value; } }
        internal virtual global::System.Windows.Forms.Label door4 { get { return _door4; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _door4 = value; } }
        internal virtual global::System.Windows.Forms.Label deeltal4 { get { return _deeltal4; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _deeltal4 = value; } }
        internal virtual global::System.Windows.Forms.Label deler4 { get { return _deler4; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _deler4 = value; } }
        internal virtual global::System.Windows.Forms.Label is4 { get { return _is4; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _is4 = value; } }
        internal virtual global::System.Windows.Forms.Label quot4 { get { return _quot4; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _quot4 = value; } }
        internal virtual global::System.Windows.Forms.Panel Panel1b3 { get { return _Panel1b3; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _Panel1b3 = value; } }
        internal virtual global::System.Windows.Forms.Label door3 { get { return _door3; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _door3 = value; } }
        internal virtual global::System.Windows.Forms.Label deler3 { get { return _deler3; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _deler3 = value; } }
        internal virtual global::System.Windows.Forms.Label deeltal3 { get { return _deeltal3; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _deeltal3 = value; } }
        internal virtual global::System.Windows.Forms.Label is3 { get { return _is3; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _is3 = value; } }
        internal virtual global::System.Windows.Forms.Label quot3 { get { return _quot3; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _quot3 = value; } }
        internal virtual global::System.Windows.Forms.Panel Panel1b2 { get { return _Panel1b2; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _Panel1b2 = value; } }
        internal virtual global::System.Windows.Forms.Label door2 { get { return _door2; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _door2 = value; } }
        internal virtual global::System.Windows.Forms.Label deler2 { get { return _deler2; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _deler2 = value; } }
        internal virtual global::System.Windows.Forms.Label is2 { get { return _is2; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _is2 = value; } }
        internal virtual global::System.Windows.Forms.Label quot2 { get { return _quot2; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _quot2 = value; } }
        internal virtual global::System.Windows.Forms.Label deeltal2 { get { return _deeltal2; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _deeltal2 = value; } }
        internal virtual global::System.Windows.Forms.Panel Panel1b1 { get { return _Panel1b1; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _Panel1b1 = value; } }
        internal virtual global::System.Windows.Forms.Label door1 { get { return _door1; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _door1 = value; } }
        internal virtual global::System.Windows.Forms.Label is1 { get { return _is1; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _is1 = value; } }
        internal virtual global::System.Windows.Forms.Label quot1 { get { return _quot1; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _quot1 = value; } }
        internal virtual global::System.Windows.Forms.Label deler1 { get { return _deler1; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _deler1 = value; } }
        internal virtual global::System.Windows.Forms.Label deeltal1 { get { return _deeltal1; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _deeltal1 = value; } }
        internal virtual global::System.Windows.Forms.Label raady { get { return _raady; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _raady = value; } }
        internal virtual global::System.Windows.Forms.Panel Panel1b { get { return _Panel1b; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _Panel1b = value; } }
        internal virtual global::System.Windows.Forms.PictureBox zon { get { return _zon; } [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { _zon = value; } }
        internal virtual global::System.Windows.Forms.Label lb40 {
            get {
                return _lb40;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb40_Click);
                if (_lb40 != null) {
                    _lb40.Click -= handler;
                }
                _lb40 = value;
                if (_lb40 != null) {
                    _lb40.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb100 {
            get {
                return _lb100;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb100_Click);
                if (_lb100 != null) {
                    _lb100.Click -= handler;
                }
                _lb100 = value;
                if (_lb100 != null) {
                    _lb100.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb99 {
            get {
                return _lb99;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb99_Click);
                if (_lb99 != null) {
                    _lb99.Click -= handler;
                }
                _lb99 = value;
                if (_lb99 != null) {
                    _lb99.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb98 {
            get {
                return _lb98;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb98_Click);
                if (_lb98 != null) {
                    _lb98.Click -= handler;
                }
                _lb98 = value;
                if (_lb98 != null) {
                    _lb98.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb97 {
            get {
                return _lb97;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb97_Click);
                if (_lb97 != null) {
                    _lb97.Click -= handler;
                }
                _lb97 = value;
                if (_lb97 != null) {
                    _lb97.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb96 {
            get {
                return _lb96;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb96_Click);
                if (_lb96 != null) {
                    _lb96.Click -= handler;
                }
                _lb96 = value;
                if (_lb96 != null) {
                    _lb96.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb95 {
            get {
                return _lb95;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb95_Click);
                if (_lb95 != null) {
                    _lb95.Click -= handler;
                }
                _lb95 = value;
                if (_lb95 != null) {
                    _lb95.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb94 {
            get {
                return _lb94;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb94_Click);
                if (_lb94 != null) {
                    _lb94.Click -= handler;
                }
                _lb94 = value;
                if (_lb94 != null) {
                    _lb94.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb93 {
            get {
                return _lb93;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb93_Click);
                if (_lb93 != null) {
                    _lb93.Click -= handler;
                }
                _lb93 = value;
                if (_lb93 != null) {
                    _lb93.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb92 {
            get {
                return _lb92;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb92_Click);
                if (_lb92 != null) {
                    _lb92.Click -= handler;
                }
                _lb92 = value;
                if (_lb92 != null) {
                    _lb92.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb91 {
            get {
                return _lb91;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb91_Click);
                if (_lb91 != null) {
                    _lb91.Click -= handler;
                }
                _lb91 = value;
                if (_lb91 != null) {
                    _lb91.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb90 {
            get {
                return _lb90;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb90_Click);
                if (_lb90 != null) {
                    _lb90.Click -= handler;
                }
                _lb90 = value;
                if (_lb90 != null) {
                    _lb90.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb89 {
            get {
                return _lb89;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb89_Click);
                if (_lb89 != null) {
                    _lb89.Click -= handler;
                }
                _lb89 = value;
                if (_lb89 != null) {
                    _lb89.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb88 {
            get {
                return _lb88;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb88_Click);
                if (_lb88 != null) {
                    _lb88.Click -= handler;
                }
                _lb88 = value;
                if (_lb88 != null) {
                    _lb88.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb87 {
            get {
                return _lb87;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb87_Click);
                if (_lb87 != null) {
                    _lb87.Click -= handler;
                }
                _lb87 = value;
                if (_lb87 != null) {
                    _lb87.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb86 {
            get {
                return _lb86;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb86_Click);
                if (_lb86 != null) {
                    _lb86.Click -= handler;
                }
                _lb86 = value;
                if (_lb86 != null) {
                    _lb86.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb85 {
            get {
                return _lb85;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb85_Click);
                if (_lb85 != null) {
                    _lb85.Click -= handler;
                }
                _lb85 = value;
                if (_lb85 != null) {
                    _lb85.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb84 {
            get {
                return _lb84;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb84_Click);
                if (_lb84 != null) {
                    _lb84.Click -= handler;
                }
                _lb84 = value;
                if (_lb84 != null) {
                    _lb84.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb83 {
            get {
                return _lb83;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb83_Click);
                if (_lb83 != null) {
                    _lb83.Click -= handler;
                }
                _lb83 = value;
                if (_lb83 != null) {
                    _lb83.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb82 {
            get {
                return _lb82;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb82_Click);
                if (_lb82 != null) {
                    _lb82.Click -= handler;
                }
                _lb82 = value;
                if (_lb82 != null) {
                    _lb82.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb81 {
            get {
                return _lb81;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb81_Click);
                if (_lb81 != null) {
                    _lb81.Click -= handler;
                }
                _lb81 = value;
                if (_lb81 != null) {
                    _lb81.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb80 {
            get {
                return _lb80;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb80_Click);
                if (_lb80 != null) {
                    _lb80.Click -= handler;
                }
                _lb80 = value;
                if (_lb80 != null) {
                    _lb80.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb79 {
            get {
                return _lb79;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb79_Click);
                if (_lb79 != null) {
                    _lb79.Click -= handler;
                }
                _lb79 = value;
                if (_lb79 != null) {
                    _lb79.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb78 {
            get {
                return _lb78;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb78_Click);
                if (_lb78 != null) {
                    _lb78.Click -= handler;
                }
                _lb78 = value;
                if (_lb78 != null) {
                    _lb78.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb77 {
            get {
                return _lb77;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb77_Click);
                if (_lb77 != null) {
                    _lb77.Click -= handler;
                }
                _lb77 = value;
                if (_lb77 != null) {
                    _lb77.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb76 {
            get {
                return _lb76;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb76_Click);
                if (_lb76 != null) {
                    _lb76.Click -= handler;
                }
                _lb76 = value;
                if (_lb76 != null) {
                    _lb76.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb75 {
            get {
                return _lb75;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb75_Click);
                if (_lb75 != null) {
                    _lb75.Click -= handler;
                }
                _lb75 = value;
                if (_lb75 != null) {
                    _lb75.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb74 {
            get {
                return _lb74;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb74_Click);
                if (_lb74 != null) {
                    _lb74.Click -= handler;
                }
                _lb74 = value;
                if (_lb74 != null) {
                    _lb74.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb73 {
            get {
                return _lb73;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb73_Click);
                if (_lb73 != null) {
                    _lb73.Click -= handler;
                }
                _lb73 = value;
                if (_lb73 != null) {
                    _lb73.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb72 {
            get {
                return _lb72;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb72_Click);
                if (_lb72 != null) {
                    _lb72.Click -= handler;
                }
                _lb72 = value;
                if (_lb72 != null) {
                    _lb72.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb71 {
            get {
                return _lb71;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb71_Click);
                if (_lb71 != null) {
                    _lb71.Click -= handler;
                }
                _lb71 = value;
                if (_lb71 != null) {
                    _lb71.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb70 {
            get {
                return _lb70;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb70_Click);
                if (_lb70 != null) {
                    _lb70.Click -= handler;
                }
                _lb70 = value;
                if (_lb70 != null) {
                    _lb70.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb69 {
            get {
                return _lb69;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb69_Click);
                if (_lb69 != null) {
                    _lb69.Click -= handler;
                }
                _lb69 = value;
                if (_lb69 != null) {
                    _lb69.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb68 {
            get {
                return _lb68;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb68_Click);
                if (_lb68 != null) {
                    _lb68.Click -= handler;
                }
                _lb68 = value;
                if (_lb68 != null) {
                    _lb68.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb67 {
            get {
                return _lb67;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb67_Click);
                if (_lb67 != null) {
                    _lb67.Click -= handler;
                }
                _lb67 = value;
                if (_lb67 != null) {
                    _lb67.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb66 {
            get {
                return _lb66;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb66_Click);
                if (_lb66 != null) {
                    _lb66.Click -= handler;
                }
                _lb66 = value;
                if (_lb66 != null) {
                    _lb66.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb65 {
            get {
                return _lb65;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb65_Click);
                if (_lb65 != null) {
                    _lb65.Click -= handler;
                }
                _lb65 = value;
                if (_lb65 != null) {
                    _lb65.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb64 {
            get {
                return _lb64;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb64_Click);
                if (_lb64 != null) {
                    _lb64.Click -= handler;
                }
                _lb64 = value;
                if (_lb64 != null) {
                    _lb64.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb63 {
            get {
                return _lb63;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb63_Click);
                if (_lb63 != null) {
                    _lb63.Click -= handler;
                }
                _lb63 = value;
                if (_lb63 != null) {
                    _lb63.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb62 {
            get {
                return _lb62;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb62_Click);
                if (_lb62 != null) {
                    _lb62.Click -= handler;
                }
                _lb62 = value;
                if (_lb62 != null) {
                    _lb62.Click += handler;
                }
            }
        }
        internal virtual global::System.Windows.Forms.Label lb61 {
            get {
                return _lb61;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(lb61_Click);
                if (_lb61 != null) {
                    _lb61.Click -= handler;
                }
                _lb61 = value;
                if (_lb61 != null) {
                    _lb61.Click += handler;
                }
            }
        }
    }
}
