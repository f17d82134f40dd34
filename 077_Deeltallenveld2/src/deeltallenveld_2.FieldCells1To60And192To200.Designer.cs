using System.Runtime.CompilerServices;

namespace Deeltallenveld_2
{
    public partial class deeltallenveld_2 : System.Windows.Forms.Form
    {

        internal virtual System.Windows.Forms.Label lb60
        {
            get { return _lb60; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb60_Click;
                if (_lb60 != null) _lb60.Click -= handler;
                _lb60 = value;
                if (_lb60 != null) _lb60.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb59
        {
            get { return _lb59; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb59_Click;
                if (_lb59 != null) _lb59.Click -= handler;
                _lb59 = value;
                if (_lb59 != null) _lb59.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb58
        {
            get { return _lb58; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb58_Click;
                if (_lb58 != null) _lb58.Click -= handler;
                _lb58 = value;
                if (_lb58 != null) _lb58.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb57
        {
            get { return _lb57; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb57_Click;
                if (_lb57 != null) _lb57.Click -= handler;
                _lb57 = value;
                if (_lb57 != null) _lb57.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb56
        {
            get { return _lb56; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb56_Click;
                if (_lb56 != null) _lb56.Click -= handler;
                _lb56 = value;
                if (_lb56 != null) _lb56.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb55
        {
            get { return _lb55; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb55_Click;
                if (_lb55 != null) _lb55.Click -= handler;
                _lb55 = value;
                if (_lb55 != null) _lb55.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb54
        {
            get { return _lb54; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb54_Click;
                if (_lb54 != null) _lb54.Click -= handler;
                _lb54 = value;
                if (_lb54 != null) _lb54.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb53
        {
            get { return _lb53; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb53_Click;
                if (_lb53 != null) _lb53.Click -= handler;
                _lb53 = value;
                if (_lb53 != null) _lb53.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb52
        {
            get { return _lb52; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb52_Click;
                if (_lb52 != null) _lb52.Click -= handler;
                _lb52 = value;
                if (_lb52 != null) _lb52.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb51
        {
            get { return _lb51; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb51_Click;
                if (_lb51 != null) _lb51.Click -= handler;
                _lb51 = value;
                if (_lb51 != null) _lb51.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb50
        {
            get { return _lb50; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb50_Click;
                if (_lb50 != null) _lb50.Click -= handler;
                _lb50 = value;
                if (_lb50 != null) _lb50.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb49
        {
            get { return _lb49; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb49_Click;
                if (_lb49 != null) _lb49.Click -= handler;
                _lb49 = value;
                if (_lb49 != null) _lb49.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb48
        {
            get { return _lb48; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb48_Click;
                if (_lb48 != null) _lb48.Click -= handler;
                _lb48 = value;
                if (_lb48 != null) _lb48.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb47
        {
            get { return _lb47; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb47_Click;
                if (_lb47 != null) _lb47.Click -= handler;
                _lb47 = value;
                if (_lb47 != null) _lb47.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb46
        {
            get { return _lb46; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb46_Click;
                if (_lb46 != null) _lb46.Click -= handler;
                _lb46 = value;
                if (_lb46 != null) _lb46.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb45
        {
            get { return _lb45; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb45_Click;
                if (_lb45 != null) _lb45.Click -= handler;
                _lb45 = value;
                if (_lb45 != null) _lb45.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb44
        {
            get { return _lb44; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb44_Click;
                if (_lb44 != null) _lb44.Click -= handler;
                _lb44 = value;
                if (_lb44 != null) _lb44.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb43
        {
            get { return _lb43; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb43_Click;
                if (_lb43 != null) _lb43.Click -= handler;
                _lb43 = value;
                if (_lb43 != null) _lb43.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb42
        {
            get { return _lb42; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb42_Click;
                if (_lb42 != null) _lb42.Click -= handler;
                _lb42 = value;
                if (_lb42 != null) _lb42.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb41
        {
            get { return _lb41; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb41_Click;
                if (_lb41 != null) _lb41.Click -= handler;
                _lb41 = value;
                if (_lb41 != null) _lb41.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb39
        {
            get { return _lb39; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb39_Click;
                if (_lb39 != null) _lb39.Click -= handler;
                _lb39 = value;
                if (_lb39 != null) _lb39.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb38
        {
            get { return _lb38; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb38_Click;
                if (_lb38 != null) _lb38.Click -= handler;
                _lb38 = value;
                if (_lb38 != null) _lb38.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb37
        {
            get { return _lb37; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb37_Click;
                if (_lb37 != null) _lb37.Click -= handler;
                _lb37 = value;
                if (_lb37 != null) _lb37.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb36
        {
            get { return _lb36; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb36_Click;
                if (_lb36 != null) _lb36.Click -= handler;
                _lb36 = value;
                if (_lb36 != null) _lb36.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb35
        {
            get { return _lb35; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb35_Click;
                if (_lb35 != null) _lb35.Click -= handler;
                _lb35 = value;
                if (_lb35 != null) _lb35.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb34
        {
            get { return _lb34; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb34_Click;
                if (_lb34 != null) _lb34.Click -= handler;
                _lb34 = value;
                if (_lb34 != null) _lb34.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb33
        {
            get { return _lb33; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb33_Click;
                if (_lb33 != null) _lb33.Click -= handler;
                _lb33 = value;
                if (_lb33 != null) _lb33.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb32
        {
            get { return _lb32; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb32_Click;
                if (_lb32 != null) _lb32.Click -= handler;
                _lb32 = value;
                if (_lb32 != null) _lb32.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb31
        {
            get { return _lb31; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb31_Click;
                if (_lb31 != null) _lb31.Click -= handler;
                _lb31 = value;
                if (_lb31 != null) _lb31.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb30
        {
            get { return _lb30; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb30_Click;
                if (_lb30 != null) _lb30.Click -= handler;
                _lb30 = value;
                if (_lb30 != null) _lb30.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb29
        {
            get { return _lb29; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb29_Click;
                if (_lb29 != null) _lb29.Click -= handler;
                _lb29 = value;
                if (_lb29 != null) _lb29.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb28
        {
            get { return _lb28; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb28_Click;
                if (_lb28 != null) _lb28.Click -= handler;
                _lb28 = value;
                if (_lb28 != null) _lb28.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb27
        {
            get { return _lb27; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb27_Click;
                if (_lb27 != null) _lb27.Click -= handler;
                _lb27 = value;
                if (_lb27 != null) _lb27.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb26
        {
            get { return _lb26; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb26_Click;
                if (_lb26 != null) _lb26.Click -= handler;
                _lb26 = value;
                if (_lb26 != null) _lb26.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb25
        {
            get { return _lb25; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb25_Click;
                if (_lb25 != null) _lb25.Click -= handler;
                _lb25 = value;
                if (_lb25 != null) _lb25.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb24
        {
            get { return _lb24; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb24_Click;
                if (_lb24 != null) _lb24.Click -= handler;
                _lb24 = value;
                if (_lb24 != null) _lb24.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb23
        {
            get { return _lb23; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb23_Click;
                if (_lb23 != null) _lb23.Click -= handler;
                _lb23 = value;
                if (_lb23 != null) _lb23.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb22
        {
            get { return _lb22; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb22_Click;
                if (_lb22 != null) _lb22.Click -= handler;
                _lb22 = value;
                if (_lb22 != null) _lb22.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb21
        {
            get { return _lb21; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb21_Click;
                if (_lb21 != null) _lb21.Click -= handler;
                _lb21 = value;
                if (_lb21 != null) _lb21.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb20
        {
            get { return _lb20; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb20_Click;
                if (_lb20 != null) _lb20.Click -= handler;
                _lb20 = value;
                if (_lb20 != null) _lb20.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb19
        {
            get { return _lb19; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb19_Click;
                if (_lb19 != null) _lb19.Click -= handler;
                _lb19 = value;
                if (_lb19 != null) _lb19.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb18
        {
            get { return _lb18; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb18_Click;
                if (_lb18 != null) _lb18.Click -= handler;
                _lb18 = value;
                if (_lb18 != null) _lb18.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb17
        {
            get { return _lb17; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb17_Click;
                if (_lb17 != null) _lb17.Click -= handler;
                _lb17 = value;
                if (_lb17 != null) _lb17.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb16
        {
            get { return _lb16; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb16_Click;
                if (_lb16 != null) _lb16.Click -= handler;
                _lb16 = value;
                if (_lb16 != null) _lb16.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb15
        {
            get { return _lb15; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb15_Click;
                if (_lb15 != null) _lb15.Click -= handler;
                _lb15 = value;
                if (_lb15 != null) _lb15.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb14
        {
            get { return _lb14; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb14_Click;
                if (_lb14 != null) _lb14.Click -= handler;
                _lb14 = value;
                if (_lb14 != null) _lb14.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb13
        {
            get { return _lb13; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb13_Click;
                if (_lb13 != null) _lb13.Click -= handler;
                _lb13 = value;
                if (_lb13 != null) _lb13.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb12
        {
            get { return _lb12; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb12_Click;
                if (_lb12 != null) _lb12.Click -= handler;
                _lb12 = value;
                if (_lb12 != null) _lb12.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb11
        {
            get { return _lb11; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb11_Click;
                if (_lb11 != null) _lb11.Click -= handler;
                _lb11 = value;
                if (_lb11 != null) _lb11.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb10
        {
            get { return _lb10; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb10_Click;
                if (_lb10 != null) _lb10.Click -= handler;
                _lb10 = value;
                if (_lb10 != null) _lb10.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb9
        {
            get { return _lb9; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb9_Click;
                if (_lb9 != null) _lb9.Click -= handler;
                _lb9 = value;
                if (_lb9 != null) _lb9.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb8
        {
            get { return _lb8; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb8_Click;
                if (_lb8 != null) _lb8.Click -= handler;
                _lb8 = value;
                if (_lb8 != null) _lb8.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb7
        {
            get { return _lb7; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb7_Click;
                if (_lb7 != null) _lb7.Click -= handler;
                _lb7 = value;
                if (_lb7 != null) _lb7.Click += handler;
            }
        }

        internal virtual System.Windows.Forms.Label lb6
        {
            get { return _lb6; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb6_Click;
                if (_lb6 != null) _lb6.Click -= handler;
                _lb6 = value;
                if (_lb6 != null) _lb6.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb5
        {
            get { return _lb5; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb5_Click;
                if (_lb5 != null) _lb5.Click -= handler;
                _lb5 = value;
                if (_lb5 != null) _lb5.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb4
        {
            get { return _lb4; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb4_Click;
                if (_lb4 != null) _lb4.Click -= handler;
                _lb4 = value;
                if (_lb4 != null) _lb4.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb3
        {
            get { return _lb3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb3_Click;
                if (_lb3 != null) _lb3.Click -= handler;
                _lb3 = value;
                if (_lb3 != null) _lb3.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb2
        {
            get { return _lb2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb2_Click;
                if (_lb2 != null) _lb2.Click -= handler;
                _lb2 = value;
                if (_lb2 != null) _lb2.Click += handler;
            }
        }


        internal virtual System.Windows.Forms.Label lb1
        {
            get { return _lb1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = lb1_Click;
                if (_lb1 != null) _lb1.Click -= handler;
                _lb1 = value;
                if (_lb1 != null) _lb1.Click += handler;
            }
        }

        internal virtual System.Windows.Forms.Panel Panel1a
        {
            get { return _Panel1a; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Panel1a = value; }
        }

        internal virtual System.Windows.Forms.PictureBox vraagteken
        {
            get { return _vraagteken; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _vraagteken = value; }
        }

        internal virtual System.Windows.Forms.Label lb140
        {
            get { return _lb140; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb140 = value; }
        }

        internal virtual System.Windows.Forms.Label lb200
        {
            get { return _lb200; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb200 = value; }
        }

        internal virtual System.Windows.Forms.Label lb199
        {
            get { return _lb199; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb199 = value; }
        }

        internal virtual System.Windows.Forms.Label lb198
        {
            get { return _lb198; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb198 = value; }
        }

        internal virtual System.Windows.Forms.Label lb197
        {
            get { return _lb197; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb197 = value; }
        }

        internal virtual System.Windows.Forms.Label lb196
        {
            get { return _lb196; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb196 = value; }
        }

        internal virtual System.Windows.Forms.Label lb195
        {
            get { return _lb195; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb195 = value; }
        }

        internal virtual System.Windows.Forms.Label lb194
        {
            get { return _lb194; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb194 = value; }
        }

        internal virtual System.Windows.Forms.Label lb193
        {
            get { return _lb193; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb193 = value; }
        }

        internal virtual System.Windows.Forms.Label lb192
        {
            get { return _lb192; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lb192 = value; }
        }
    }
}
