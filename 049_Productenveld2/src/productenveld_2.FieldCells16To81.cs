/*
 * Keeps each clickable Label of the form tied to its own Click handler while its backing field is
 * replaced. Each setter detaches the handler from the label it currently holds, stores the new
 * label, and then attaches the handler to that label. As a result only the stored label raises
 * that handler, and it raises it once. Setters lock on the form instance, so assignments from
 * different threads run one after another. Getters read the backing field without taking that
 * lock.
 */
using Productenveld_2;

using System;
using System.Windows.Forms;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;

namespace Productenveld_2
{
    public partial class productenveld_2 : Form
    {

        /// <summary>
        /// Every accessor below has this same shape: reading returns the backing field, and writing
        /// moves the Click handler from the old label to the new one. For example, if label A is
        /// assigned and then label B, the handler ends up on B only, and clicks on A no longer
        /// reach it.
        /// </summary>
        internal virtual Label lb81 {
			get { return _lb81; }
			// Synchronized on an instance member locks on this form. One assignment's detach,
			// store and attach steps therefore cannot interleave with another setter's steps. The
			// getter takes no lock.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// A new delegate is built on each set. Removal still matches the one added earlier
				// because delegates compare equal by target and method, not by reference.
				EventHandler value1 = this.lb81_Click_1;
				// On the first assignment the field is still null, and reading its Click event
				// would throw, so this step is skipped then.
				if (_lb81 != null) {
					// Detaching first stops a replaced label from calling the handler. It also
					// drops that label's delegate reference back to this form.
					_lb81.Click -= value1;
				}
				// The field is stored between detach and attach, so the attach below targets the
				// new label rather than the old one.
				_lb81 = value;
				// Assigning null ends here with nothing attached. Assigning the label already
				// stored removes and then re-adds the handler, so it stays attached once rather
				// than twice.
				if (_lb81 != null) {
					_lb81.Click += value1;
				}
			}
		}

        /// <summary>
        /// Mirrors lb81 and differs only in its field and in the handler lb80_Click_1.
        /// </summary>
        internal virtual Label lb80 {
			get { return _lb80; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// Only this one handler is managed here; any other Click subscribers on the label
				// are left as they are.
				EventHandler value1 = this.lb80_Click_1;
				if (_lb80 != null) {
					_lb80.Click -= value1;
				}
				// After this assignment the getter returns the new label even before the handler
				// is attached. A reader that bypasses the lock may therefore see a label without
				// its handler for a moment.
				_lb80 = value;
				if (_lb80 != null) {
					_lb80.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring as above, tied to lb79_Click_1.
        /// </summary>
        internal virtual Label lb79 {
			get { return _lb79; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb79_Click_1;
				if (_lb79 != null) {
					_lb79.Click -= value1;
				}
				// Replacing lb79 with a different label leaves the old label on screen if it is
				// still in a container; this setter only changes event wiring and the field.
				_lb79 = value;
				if (_lb79 != null) {
					_lb79.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb78_Click_1.
        /// </summary>
        internal virtual Label lb78 {
			get { return _lb78; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb78_Click_1;
				if (_lb78 != null) {
					_lb78.Click -= value1;
				}
				_lb78 = value;
				if (_lb78 != null) {
					_lb78.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb77_Click_1.
        /// </summary>
        internal virtual Label lb77 {
			get { return _lb77; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb77_Click_1;
				if (_lb77 != null) {
					_lb77.Click -= value1;
				}
				// Because the detach step above read the old field value, swapping the order of
				// these steps would remove the handler from the new label instead.
				_lb77 = value;
				if (_lb77 != null) {
					_lb77.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb76_Click_1.
        /// </summary>
        internal virtual Label lb76 {
			get { return _lb76; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb76_Click_1;
				if (_lb76 != null) {
					_lb76.Click -= value1;
				}
				_lb76 = value;
				if (_lb76 != null) {
					_lb76.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb75_Click_1.
        /// </summary>
        internal virtual Label lb75 {
			get { return _lb75; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb75_Click_1;
				if (_lb75 != null) {
					_lb75.Click -= value1;
				}
				_lb75 = value;
				if (_lb75 != null) {
					_lb75.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb74_Click_1.
        /// </summary>
        internal virtual Label lb74 {
			get { return _lb74; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// The method group is bound to this form, so the handler runs with this form as
				// its target whichever label raised it.
				EventHandler value1 = this.lb74_Click_1;
				if (_lb74 != null) {
					_lb74.Click -= value1;
				}
				_lb74 = value;
				if (_lb74 != null) {
					_lb74.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb73_Click_1.
        /// </summary>
        internal virtual Label lb73 {
			get { return _lb73; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb73_Click_1;
				if (_lb73 != null) {
					_lb73.Click -= value1;
				}
				_lb73 = value;
				if (_lb73 != null) {
					_lb73.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb72_Click_1.
        /// </summary>
        internal virtual Label lb72 {
			get { return _lb72; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb72_Click_1;
				if (_lb72 != null) {
					_lb72.Click -= value1;
				}
				_lb72 = value;
				if (_lb72 != null) {
					_lb72.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb71_Click_1.
        /// </summary>
        internal virtual Label lb71 {
			get { return _lb71; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb71_Click_1;
				if (_lb71 != null) {
					_lb71.Click -= value1;
				}
				_lb71 = value;
				if (_lb71 != null) {
					_lb71.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb70_Click_1.
        /// </summary>
        internal virtual Label lb70 {
			get { return _lb70; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb70_Click_1;
				if (_lb70 != null) {
					_lb70.Click -= value1;
				}
				_lb70 = value;
				if (_lb70 != null) {
					_lb70.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, but the handler is lb69_Click, without the suffix the neighbouring
        /// accessors use. A change to that method affects clicks on this label.
        /// </summary>
        internal virtual Label lb69 {
			get { return _lb69; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// Renaming or removing lb69_Click must be matched here, because this setter names
				// it directly.
				EventHandler value1 = this.lb69_Click;
				if (_lb69 != null) {
					_lb69.Click -= value1;
				}
				_lb69 = value;
				if (_lb69 != null) {
					_lb69.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb68_Click_1.
        /// </summary>
        internal virtual Label lb68 {
			get { return _lb68; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb68_Click_1;
				if (_lb68 != null) {
					_lb68.Click -= value1;
				}
				_lb68 = value;
				if (_lb68 != null) {
					_lb68.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb67_Click_1.
        /// </summary>
        internal virtual Label lb67 {
			get { return _lb67; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb67_Click_1;
				if (_lb67 != null) {
					_lb67.Click -= value1;
				}
				_lb67 = value;
				if (_lb67 != null) {
					_lb67.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb66_Click_1.
        /// </summary>
        internal virtual Label lb66 {
			get { return _lb66; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb66_Click_1;
				if (_lb66 != null) {
					_lb66.Click -= value1;
				}
				_lb66 = value;
				if (_lb66 != null) {
					_lb66.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb65_Click_1.
        /// </summary>
        internal virtual Label lb65 {
			get { return _lb65; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb65_Click_1;
				if (_lb65 != null) {
					_lb65.Click -= value1;
				}
				_lb65 = value;
				if (_lb65 != null) {
					_lb65.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb64_Click_1.
        /// </summary>
        internal virtual Label lb64 {
			get { return _lb64; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb64_Click_1;
				if (_lb64 != null) {
					_lb64.Click -= value1;
				}
				_lb64 = value;
				if (_lb64 != null) {
					_lb64.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb63_Click_1.
        /// </summary>
        internal virtual Label lb63 {
			get { return _lb63; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb63_Click_1;
				if (_lb63 != null) {
					_lb63.Click -= value1;
				}
				_lb63 = value;
				if (_lb63 != null) {
					_lb63.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb62_Click_1.
        /// </summary>
        internal virtual Label lb62 {
			get { return _lb62; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb62_Click_1;
				if (_lb62 != null) {
					_lb62.Click -= value1;
				}
				_lb62 = value;
				if (_lb62 != null) {
					_lb62.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb61_Click_1.
        /// </summary>
        internal virtual Label lb61 {
			get { return _lb61; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb61_Click_1;
				if (_lb61 != null) {
					_lb61.Click -= value1;
				}
				_lb61 = value;
				if (_lb61 != null) {
					_lb61.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb60_Click_1.
        /// </summary>
        internal virtual Label lb60 {
			get { return _lb60; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb60_Click_1;
				if (_lb60 != null) {
					_lb60.Click -= value1;
				}
				_lb60 = value;
				if (_lb60 != null) {
					_lb60.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb59_Click_1.
        /// </summary>
        internal virtual Label lb59 {
			get { return _lb59; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb59_Click_1;
				if (_lb59 != null) {
					_lb59.Click -= value1;
				}
				_lb59 = value;
				if (_lb59 != null) {
					_lb59.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb58_Click_1.
        /// </summary>
        internal virtual Label lb58 {
			get { return _lb58; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb58_Click_1;
				if (_lb58 != null) {
					_lb58.Click -= value1;
				}
				_lb58 = value;
				if (_lb58 != null) {
					_lb58.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb57_Click_1.
        /// </summary>
        internal virtual Label lb57 {
			get { return _lb57; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb57_Click_1;
				if (_lb57 != null) {
					_lb57.Click -= value1;
				}
				_lb57 = value;
				if (_lb57 != null) {
					_lb57.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb56_Click_1.
        /// </summary>
        internal virtual Label lb56 {
			get { return _lb56; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb56_Click_1;
				if (_lb56 != null) {
					_lb56.Click -= value1;
				}
				_lb56 = value;
				if (_lb56 != null) {
					_lb56.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb55_Click_1.
        /// </summary>
        internal virtual Label lb55 {
			get { return _lb55; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb55_Click_1;
				if (_lb55 != null) {
					_lb55.Click -= value1;
				}
				_lb55 = value;
				if (_lb55 != null) {
					_lb55.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb54_Click_1.
        /// </summary>
        internal virtual Label lb54 {
			get { return _lb54; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb54_Click_1;
				if (_lb54 != null) {
					_lb54.Click -= value1;
				}
				_lb54 = value;
				if (_lb54 != null) {
					_lb54.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb53_Click_1.
        /// </summary>
        internal virtual Label lb53 {
			get { return _lb53; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb53_Click_1;
				if (_lb53 != null) {
					_lb53.Click -= value1;
				}
				_lb53 = value;
				if (_lb53 != null) {
					_lb53.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb52_Click_1.
        /// </summary>
        internal virtual Label lb52 {
			get { return _lb52; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb52_Click_1;
				if (_lb52 != null) {
					_lb52.Click -= value1;
				}
				_lb52 = value;
				if (_lb52 != null) {
					_lb52.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb51_Click_1.
        /// </summary>
        internal virtual Label lb51 {
			get { return _lb51; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb51_Click_1;
				if (_lb51 != null) {
					_lb51.Click -= value1;
				}
				_lb51 = value;
				if (_lb51 != null) {
					_lb51.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb50_Click_1.
        /// </summary>
        internal virtual Label lb50 {
			get { return _lb50; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb50_Click_1;
				if (_lb50 != null) {
					_lb50.Click -= value1;
				}
				_lb50 = value;
				if (_lb50 != null) {
					_lb50.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb49_Click_1.
        /// </summary>
        internal virtual Label lb49 {
			get { return _lb49; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb49_Click_1;
				if (_lb49 != null) {
					_lb49.Click -= value1;
				}
				_lb49 = value;
				if (_lb49 != null) {
					_lb49.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb48_Click_1.
        /// </summary>
        internal virtual Label lb48 {
			get { return _lb48; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb48_Click_1;
				if (_lb48 != null) {
					_lb48.Click -= value1;
				}
				_lb48 = value;
				if (_lb48 != null) {
					_lb48.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb47_Click_1.
        /// </summary>
        internal virtual Label lb47 {
			get { return _lb47; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb47_Click_1;
				if (_lb47 != null) {
					_lb47.Click -= value1;
				}
				_lb47 = value;
				if (_lb47 != null) {
					_lb47.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb46_Click_1.
        /// </summary>
        internal virtual Label lb46 {
			get { return _lb46; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb46_Click_1;
				if (_lb46 != null) {
					_lb46.Click -= value1;
				}
				_lb46 = value;
				if (_lb46 != null) {
					_lb46.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb45_Click_1.
        /// </summary>
        internal virtual Label lb45 {
			get { return _lb45; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb45_Click_1;
				if (_lb45 != null) {
					_lb45.Click -= value1;
				}
				_lb45 = value;
				if (_lb45 != null) {
					_lb45.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb44_Click_1.
        /// </summary>
        internal virtual Label lb44 {
			get { return _lb44; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb44_Click_1;
				if (_lb44 != null) {
					_lb44.Click -= value1;
				}
				_lb44 = value;
				if (_lb44 != null) {
					_lb44.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb43_Click_1.
        /// </summary>
        internal virtual Label lb43 {
			get { return _lb43; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb43_Click_1;
				if (_lb43 != null) {
					_lb43.Click -= value1;
				}
				_lb43 = value;
				if (_lb43 != null) {
					_lb43.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb42_Click_1.
        /// </summary>
        internal virtual Label lb42 {
			get { return _lb42; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb42_Click_1;
				if (_lb42 != null) {
					_lb42.Click -= value1;
				}
				_lb42 = value;
				if (_lb42 != null) {
					_lb42.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb41_Click_1.
        /// </summary>
        internal virtual Label lb41 {
			get { return _lb41; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb41_Click_1;
				if (_lb41 != null) {
					_lb41.Click -= value1;
				}
				_lb41 = value;
				if (_lb41 != null) {
					_lb41.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb39_Click_1.
        /// </summary>
        internal virtual Label lb39 {
			get { return _lb39; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb39_Click_1;
				if (_lb39 != null) {
					_lb39.Click -= value1;
				}
				_lb39 = value;
				if (_lb39 != null) {
					_lb39.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb38_Click_1.
        /// </summary>
        internal virtual Label lb38 {
			get { return _lb38; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb38_Click_1;
				if (_lb38 != null) {
					_lb38.Click -= value1;
				}
				_lb38 = value;
				if (_lb38 != null) {
					_lb38.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb37_Click_1.
        /// </summary>
        internal virtual Label lb37 {
			get { return _lb37; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb37_Click_1;
				if (_lb37 != null) {
					_lb37.Click -= value1;
				}
				_lb37 = value;
				if (_lb37 != null) {
					_lb37.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb36_Click_1.
        /// </summary>
        internal virtual Label lb36 {
			get { return _lb36; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb36_Click_1;
				if (_lb36 != null) {
					_lb36.Click -= value1;
				}
				_lb36 = value;
				if (_lb36 != null) {
					_lb36.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb35_Click_1.
        /// </summary>
        internal virtual Label lb35 {
			get { return _lb35; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb35_Click_1;
				if (_lb35 != null) {
					_lb35.Click -= value1;
				}
				_lb35 = value;
				if (_lb35 != null) {
					_lb35.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb34_Click_1.
        /// </summary>
        internal virtual Label lb34 {
			get { return _lb34; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb34_Click_1;
				if (_lb34 != null) {
					_lb34.Click -= value1;
				}
				_lb34 = value;
				if (_lb34 != null) {
					_lb34.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb33_Click_1.
        /// </summary>
        internal virtual Label lb33 {
			get { return _lb33; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb33_Click_1;
				if (_lb33 != null) {
					_lb33.Click -= value1;
				}
				_lb33 = value;
				if (_lb33 != null) {
					_lb33.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb32_Click_1.
        /// </summary>
        internal virtual Label lb32 {
			get { return _lb32; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb32_Click_1;
				if (_lb32 != null) {
					_lb32.Click -= value1;
				}
				_lb32 = value;
				if (_lb32 != null) {
					_lb32.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb31_Click_1.
        /// </summary>
        internal virtual Label lb31 {
			get { return _lb31; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb31_Click_1;
				if (_lb31 != null) {
					_lb31.Click -= value1;
				}
				_lb31 = value;
				if (_lb31 != null) {
					_lb31.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb30_Click_1.
        /// </summary>
        internal virtual Label lb30 {
			get { return _lb30; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb30_Click_1;
				if (_lb30 != null) {
					_lb30.Click -= value1;
				}
				_lb30 = value;
				if (_lb30 != null) {
					_lb30.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb29_Click_1.
        /// </summary>
        internal virtual Label lb29 {
			get { return _lb29; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb29_Click_1;
				if (_lb29 != null) {
					_lb29.Click -= value1;
				}
				_lb29 = value;
				if (_lb29 != null) {
					_lb29.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb28_Click_1.
        /// </summary>
        internal virtual Label lb28 {
			get { return _lb28; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb28_Click_1;
				if (_lb28 != null) {
					_lb28.Click -= value1;
				}
				_lb28 = value;
				if (_lb28 != null) {
					_lb28.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb27_Click_1.
        /// </summary>
        internal virtual Label lb27 {
			get { return _lb27; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb27_Click_1;
				if (_lb27 != null) {
					_lb27.Click -= value1;
				}
				_lb27 = value;
				if (_lb27 != null) {
					_lb27.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb26_Click_1.
        /// </summary>
        internal virtual Label lb26 {
			get { return _lb26; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb26_Click_1;
				if (_lb26 != null) {
					_lb26.Click -= value1;
				}
				_lb26 = value;
				if (_lb26 != null) {
					_lb26.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb25_Click_1.
        /// </summary>
        internal virtual Label lb25 {
			get { return _lb25; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb25_Click_1;
				if (_lb25 != null) {
					_lb25.Click -= value1;
				}
				_lb25 = value;
				if (_lb25 != null) {
					_lb25.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb24_Click_1.
        /// </summary>
        internal virtual Label lb24 {
			get { return _lb24; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb24_Click_1;
				if (_lb24 != null) {
					_lb24.Click -= value1;
				}
				_lb24 = value;
				if (_lb24 != null) {
					_lb24.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb23_Click_1.
        /// </summary>
        internal virtual Label lb23 {
			get { return _lb23; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb23_Click_1;
				if (_lb23 != null) {
					_lb23.Click -= value1;
				}
				_lb23 = value;
				if (_lb23 != null) {
					_lb23.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb22_Click_1.
        /// </summary>
        internal virtual Label lb22 {
			get { return _lb22; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb22_Click_1;
				if (_lb22 != null) {
					_lb22.Click -= value1;
				}
				_lb22 = value;
				if (_lb22 != null) {
					_lb22.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb21_Click_1.
        /// </summary>
        internal virtual Label lb21 {
			get { return _lb21; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb21_Click_1;
				if (_lb21 != null) {
					_lb21.Click -= value1;
				}
				_lb21 = value;
				if (_lb21 != null) {
					_lb21.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb20_Click_1.
        /// </summary>
        internal virtual Label lb20 {
			get { return _lb20; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb20_Click_1;
				if (_lb20 != null) {
					_lb20.Click -= value1;
				}
				_lb20 = value;
				if (_lb20 != null) {
					_lb20.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb19_Click_1.
        /// </summary>
        internal virtual Label lb19 {
			get { return _lb19; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb19_Click_1;
				if (_lb19 != null) {
					_lb19.Click -= value1;
				}
				_lb19 = value;
				if (_lb19 != null) {
					_lb19.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb18_Click_1.
        /// </summary>
        internal virtual Label lb18 {
			get { return _lb18; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb18_Click_1;
				if (_lb18 != null) {
					_lb18.Click -= value1;
				}
				_lb18 = value;
				if (_lb18 != null) {
					_lb18.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb17_Click_1.
        /// </summary>
        internal virtual Label lb17 {
			get { return _lb17; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value1 = this.lb17_Click_1;
				if (_lb17 != null) {
					_lb17.Click -= value1;
				}
				_lb17 = value;
				if (_lb17 != null) {
					_lb17.Click += value1;
				}
			}
		}



        /// <summary>
        /// Same rewiring, tied to lb16_Click_1. Because the property is virtual, a derived form
        /// that overrides it takes over this wiring and must detach and attach the handler itself.
        /// </summary>
        internal virtual Label lb16 {
			get { return _lb16; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// As in every setter here, the handler is chosen by name in code. Pointing a
				// different label at this field moves the lb16 behaviour to that label.
				EventHandler value1 = this.lb16_Click_1;
				if (_lb16 != null) {
					_lb16.Click -= value1;
				}
				// Once this store is done, a later set detaches from this label, so the handler
				// never stays on two labels at once through this accessor.
				_lb16 = value;
				if (_lb16 != null) {
					_lb16.Click += value1;
				}
			}
		}
    }

}
