/*
 * Provides an overlay that frames one control on a ticket panel and lets the user drag the control
 * or pull its left or right side with the mouse. On release it snaps the control to a grid of
 * character columns and 20-pixel rows. The constructor measures the control's font to fill
 * PixelToCharMap, then Create sizes this overlay one marker larger than the control on each side
 * and clips it with BuildFrame, so only a thin border is hit-tested and painted. While no button
 * is held, the mouse-move handler calls Hit_Test to choose what a drag will act on; with the left
 * button held, Mouse_Move applies each mouse delta to the tracked control inside the panel limits.
 * MouseUp rounds top, left and width to the grid, rebuilds the overlay and raises ControlChange.
 * Most methods log entry and exit through NLog and swallow exceptions, returning 0, false or null
 * instead.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Drawing2D;
using NLog;

namespace RectTracker
{
    public class RectTracker : UserControl
    {
        //value for each point of interest of resizing window side
        private enum RESIZE_BORDER
        {
            /// <summary>
            /// Hit_Test assigns only RB_NONE, RB_LEFT and RB_RIGHT, and Mouse_Move acts only on
            /// those three; the top, bottom and corner values have no effect in this class.
            /// </summary>
            RB_NONE,
            RB_TOP,
            RB_RIGHT,
            RB_BOTTOM,
            RB_LEFT,
            RB_TOPLEFT,
            RB_TOPRIGHT,
            RB_BOTTOMLEFT,
            RB_BOTTOMRIGHT
        };

        /// <summary>
        /// Signature of ControlChange; it receives the tracked control after the control has been
        /// snapped to the grid on mouse-up.
        /// </summary>
        public delegate void dlgControlChange(Control ctlChanged);

        /// <summary>
        /// Raised at the end of RectTracker_MouseUp, after the overlay has been rebuilt around the
        /// snapped control.
        /// </summary>
        public event dlgControlChange ControlChange;

        /// <summary>
        /// Height that every tracked control is forced to on mouse-up, one pixel taller than a
        /// LINE_HEIGHT row.
        /// </summary>
        private const int FIELD_HEIGHT = 21; //21
        /// <summary>
        /// Row pitch: on mouse-up the control's Top is rounded to the nearest multiple of this, so
        /// 47 becomes 40 and 53 becomes 60.
        /// </summary>
        private const int LINE_HEIGHT = 20;  //20
        private const int TICKET_TOP = 65;   //65

        /// <summary>
        /// Returns the tracked control; assignments are ignored, so the tracked control is set only
        /// by the two-argument constructor.
        /// </summary>
        public Control Control
        {
            get { return _ctlCurrent; }
            set { }
        }

        /// <summary>
        /// Assigning keeps only the width and height of the value and places the rectangle at (6,
        /// 6), which is the control's position inside the overlay because Create starts the overlay
        /// one marker up and left of the control. For a 100x21 control this gives (6, 6, 100, 21),
        /// and the marker squares are then recomputed from it.
        /// </summary>
        public Rectangle Rect
        {
            get { return _recBase; }

            set
            {
                Int32 width = _sizSquare.Width;
                Int32 height = _sizSquare.Height;

                Int32 recHeight = value.Height;
                Int32 recWidth = value.Width;
                _recBase = new Rectangle(width, height, recWidth, recHeight);

                SetRectangles();
            }
        }

        #region Data
        /// <summary>
        /// Longest ticket line in characters; PixelToCharMap has one extra slot so it can be
        /// indexed 1..35 by character count.
        /// </summary>
        private const Int32 MAX_TICKET_LINE_WIDTH = 35; // Max width/characters for Ticket Panel/Form
        private Rectangle _recBase;                 //original control border
        private Rectangle _recControl;              //associated control border
        /// <summary>
        /// SetRectangles sets only slot 6 (middle-left) and slot 7 (middle-right), and Hit_Test
        /// checks just these two.
        /// </summary>
        private Rectangle[] _recSmall = new Rectangle[8];  //square markers
        public Int32 MaxTicketLineSize = MAX_TICKET_LINE_WIDTH;
        /// <summary>
        /// Entry i holds the pixel width of i characters, filled by CalculatePixelToCharMapping;
        /// entry 0 stays 0. The grid methods below scan this array to convert between pixels and
        /// characters.
        /// </summary>
        public Int32[] PixelToCharMap = new Int32[MAX_TICKET_LINE_WIDTH + 1];  //Fixed Font Size - assign pixel length of each character by length holding consistency
        /// <summary>
        /// Obtained in Create from CreateGraphics and used by Draw, so painting depends on Create
        /// having run.
        /// </summary>
        private Graphics _grp;                    //graphics object associated with the user control

        private Control _ctlCurrent;              //control we're manipulating
        /// <summary>
        /// Also the margin by which the overlay extends past the control on every side.
        /// </summary>
        private Size _sizSquare = new Size(6, 6); //size of marker boxes
        /// <summary>
        /// Holds the panel's Left and Top from the constructor; Create adds it to the control's
        /// position, and MoveOffset shifts its Y.
        /// </summary>
        private Point _pntOffset;                 //x&y offset of control being moved from mouse click
        /// <summary>
        /// Mouse position, in overlay coordinates, of the previous left-button move event;
        /// Mouse_Move uses the difference from it as the drag delta.
        /// </summary>
        private Point _pntPreviousLeftClick;      //Remember the previous left hand side mouse co-ord
        /// <summary>
        /// These limits are in the panel's own coordinates and are set in the constructor to
        /// 0..panel width and 0..panel height; Mouse_Move and MouseUp keep the control inside them.
        /// </summary>
        private Int32 _intAbsoluteLeft;           //left edge of moving control has limit
        private Int32 _intAbsoluteRight;          //right edge of moving control has limit
        private Int32 _intAbsoluteTop;            //top    edge of moving control has limit
        private Int32 _intAbsoluteBottom;         //bottom edge of moving control has limit

        /// <summary>
        /// Set by Hit_Test while no button is held, so a drag acts on whichever part was under the
        /// cursor just before the press.
        /// </summary>
        private RESIZE_BORDER _intCurrentBorder;  //currently selected resize border
        /// <summary>
        /// Stays true until the first left-button move of a drag has recorded a start position; it
        /// is reset by any move that arrives without the left button.
        /// </summary>
        private Boolean _blnIsFirst = true;       //Flag to indicate first click

        private Color _clr = Color.Wheat;

        private System.ComponentModel.IContainer components;

        Logger _log = LogManager.GetCurrentClassLogger();
        #endregion Data

        //--------------------------------------------------------------------------
        public RectTracker(Control theControl)
        {
            // Only the character map is computed here; unlike the panel constructor, this one sets
            // no tracked control, no limits and no frame.
            try
            {
                _log.Debug("START: RectTracker");
                InitializeComponent();
                InitializeForm();
                CalculatePixelToCharMapping(theControl);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RectTracker");
            }
        }

        //--------------------------------------------------------------------------
        public RectTracker(Control theControl, Panel pnlTicket)
        {
            // Order matters here: the map must exist before the panel width is taken from it, and
            // the limits must be set before Create builds the overlay.
            try
            {
                _log.Debug("START: RectTracker");
                InitializeComponent();
                _ctlCurrent = theControl;
                CalculatePixelToCharMapping(theControl);
                // Makes the panel exactly MAX_TICKET_LINE_WIDTH characters wide, for example 35 *
                // 9 = 315 pixels when one character measures 9.
                pnlTicket.Width = this.PixelToCharMap[MAX_TICKET_LINE_WIDTH]; //Set the MAX Control Pixel Width for a ticket line
                // The panel's location is added to the control's panel-relative position whenever
                // the overlay is placed.
                _pntOffset = new Point(pnlTicket.Left, pnlTicket.Top);
                // The drag limits cover the whole panel in its own coordinates, the same frame the
                // control's Left and Top use.
                _intAbsoluteLeft = 0;
                _intAbsoluteRight = pnlTicket.Width;
                _intAbsoluteTop = 0;
                _intAbsoluteBottom = pnlTicket.Height;
                Create();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RectTracker");
            }
        }

        //--------------------------------------------------------------------------
        ~RectTracker()
        {}

        //--------------------------------------------------------------------------
        public void Dispose()
        {
            base.Dispose();
        }

        //--------------------------------------------------------------------------
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #region Calculate Character Mapping

        //--------------------------------------------------------------------------
        public void CalculatePixelToCharMapping(Control theControl)
        {
            try
            {
                _log.Debug("START: CalculatePixelToCharMapping");
                // One character's width is taken as the difference between measuring two X's and
                // one X, which removes the padding MeasureText adds once per string.
                Size size = TextRenderer.MeasureText("XX", theControl.Font) - TextRenderer.MeasureText("X", theControl.Font);
           
                for (Int32 i = 1; i <= MAX_TICKET_LINE_WIDTH; i++)
                {
                    // Each character is widened by 2 pixels; a 7-pixel difference gives 9 per
                    // character, so entry 3 is 27 and entry 35 is 315.
                    PixelToCharMap[i] = (size.Width + 2) * i;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: CalculatePixelToCharMapping");
            }
        }

        //--------------------------------------------------------------------------
        public Int32 CalculateNumCharFit(Control theControl)
        {
            // Returns how many whole characters fit in the control's width, rounding down. With 9
            // per character, a 30-pixel width first falls below entry 4 (36) and yields 3; a width
            // under one character yields 0.
            Int32 intFoundLen = 0;

            try
            {
                _log.Debug("START: CalculateNumCharFit");
                Int32 intIndex = 1;
                for (; intIndex <= MAX_TICKET_LINE_WIDTH; intIndex++)
                {
                    if (theControl.Width < PixelToCharMap[intIndex])
                    {
                        intFoundLen = (intIndex - 1);
                        break;
                    }
                }

                // Reached only when no entry exceeded the width, that is when all 35 characters
                // fit, so the count is capped at 35.
                if (intIndex > MAX_TICKET_LINE_WIDTH && theControl.Width >= PixelToCharMap[MAX_TICKET_LINE_WIDTH])
                {
                    intFoundLen = MAX_TICKET_LINE_WIDTH;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: CalculateNumCharFit");
            }
            return intFoundLen;
        }
        #endregion Calculate Character Mapping
        #region EventHandler
        //--------------------------------------------------------------------------
        private void RectTracker_MouseMove(object sender, MouseEventArgs e)
        {
            // The control's own cursor is reset to an arrow on every move; Hit_Test sets the shape
            // actually shown through Cursor.Current.
            this.Cursor = Cursors.Arrow;
            try
            {
                _log.Debug("START: RectTracker_MouseMove");
                //if left mouse button is being dragged, call Mouse_Move method.
                if (e.Button == MouseButtons.Left)
                {//Drag From CurrentPosition to New Position
                    // The first left-button move only records the start point, so the first delta
                    // is not measured from a position left over from an earlier drag.
                    if (_blnIsFirst)
                    {
                        _pntPreviousLeftClick = new Point(e.X, e.Y);
                        _blnIsFirst = false;
                        return;
                    }
                    // Disable this control while we are resizing the ticket.. to give the appearance the control is Moving instead of resizing
                    this.Visible = false;
                    // Body -> Handles resizing, where we adjust the size of the Resizable Control
                    Mouse_Move(this, e);

                    // Stored after Mouse_Move so that the next event applies only the movement
                    // since this one. The overlay is not repositioned until mouse-up, so e.X and
                    // e.Y stay in one fixed frame and their differences equal the real mouse
                    // travel.
                    _pntPreviousLeftClick = new Point(e.X, e.Y);
                }
                else
                {
                    // With no button held, the next press starts a fresh drag, the overlay is
                    // shown again, and Hit_Test chooses what the drag will act on.
                    _blnIsFirst = true;
                    this.Visible = true;

                    // Mouse Button is released - Change mouse co-ord icons & Border Color appropriately if on Border.
                    Hit_Test(e.X, e.Y);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RectTracker_MouseMove");
            }
        }

        //--------------------------------------------------------------------------
        private void RectTracker_Paint(object sender, PaintEventArgs e)
        {
            try
            {
                _log.Debug("START: RectTracker_Paint");
                // Draws the marker squares with the Graphics taken in Create.
                Draw();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RectTracker_Paint");
            }
        }
        //--------------------------------------------------------------------------
        private void RectTracker_MouseUp(object sender, MouseEventArgs e)
        {
            Int32 upperMultipleOfLine = 0;
            Int32 remainder = 0;

            try
            {
                _log.Debug("START: RectTracker_MouseUp");
                this.Visible = true;
                // Snaps Top to the nearest row: 47 / 20 = 2 with remainder 7, which is below 10,
                // so Top becomes 40; 53 leaves remainder 13 and becomes 60.
                upperMultipleOfLine = _ctlCurrent.Top / LINE_HEIGHT;
                remainder = _ctlCurrent.Top - (upperMultipleOfLine * LINE_HEIGHT);

                if (remainder >= LINE_HEIGHT / 2)
                {
                    upperMultipleOfLine++;
                }
                _ctlCurrent.Top = upperMultipleOfLine * LINE_HEIGHT;
                // Left is rounded up to the next character column and width down to a whole number
                // of characters; with 9 per character, Left 10 becomes 18 and width 30 becomes 27.
                _ctlCurrent.Left = CalculateTicketControlLeftDock(_ctlCurrent.Left);
                _ctlCurrent.Width = FindFieldPixelWidthByCharacterLength(_ctlCurrent, FindFieldCharacterLengthByPixelWidth(_ctlCurrent));

                // If snapping pushed the right edge past the panel, the control is shifted left so
                // it ends exactly at the limit.
                if (_ctlCurrent.Left + _ctlCurrent.Width > _intAbsoluteRight)
                {
                    _ctlCurrent.Left = _intAbsoluteRight - _ctlCurrent.Width;
                }
                // If the control now starts left of the panel, its width is cut to at most the
                // panel width and it is placed flush against the right limit.
                if (_ctlCurrent.Left < _intAbsoluteLeft)
                {
                    if (_ctlCurrent.Width > _intAbsoluteRight)
                    {
                        _ctlCurrent.Width = _intAbsoluteRight;
                    }
                    _ctlCurrent.Left = _intAbsoluteRight - _ctlCurrent.Width;
                }
                // Height is reset to the fixed field height, whatever the drag did to it.
                _ctlCurrent.Height = FIELD_HEIGHT;

                // The overlay is rebuilt around the snapped bounds before ControlChange is raised.
                Create();
                // Signal Custom Event the control has changed
                ControlChange(_ctlCurrent);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RectTracker_MouseUp");
            }
        }
        #endregion EventHandler
        #region Support Functions
        //--------------------------------------------------------------------------
        private void InitializeForm()
        {
            try
            {
                _log.Debug("START: InitializeForm");
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: InitializeForm");
            }
        }

        //--------------------------------------------------------------------------
        public Int32 FindFieldPixelWidthByCharacterLength(Control ctlFindWidth, Int32 intLength)
        {
            try
            {
                _log.Debug("START: FindFieldPixelWidthByCharacterLength");
                // Width of intLength characters, computed as entry 1 times the count. This matches
                // PixelToCharMap[intLength] for 1..35, and it is also defined for 0 and for counts
                // above 35.
                return (this.PixelToCharMap[1] * intLength);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: FindFieldPixelWidthByCharacterLength");
            }
            return 0;
        }

        //--------------------------------------------------------------------------
        public Int32 FindFieldCharacterLengthByPixelWidth(Control ctlFindWidth)
        {
            try
            {
                _log.Debug("START: FindFieldCharacterLengthByPixelWidth");
                // A zero-width control maps to 0 characters without scanning the map.
                if (ctlFindWidth.Width == 0)
                {
                    return 0;
                }
                return (CalculateNumCharFit(ctlFindWidth));
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: FindFieldCharacterLengthByPixelWidth");
            }
            return 0;
        }

        //--------------------------------------------------------------------------
        public Int32 CalculateTicketControlLeftDock(Int32 leftCoOrd)
        {
            // Rounds a left coordinate up to the nearest character column by returning the first
            // entry at or above it, so with 9 per character 10 becomes 18 and 18 stays 18. Zero
            // stays 0, a negative value becomes the first column, and values at or beyond the last
            // column clamp to entry 35.
            Int32 databaseLeftDockXCoOrd = 0;

            try
            {
                _log.Debug("START: CalculateTicketControlLeftDock");
                if (leftCoOrd == 0)
                {
                    return 0;
                }
                for (Int32 charCountIndex = 1; charCountIndex <= MAX_TICKET_LINE_WIDTH; charCountIndex++)
                {
                    if (leftCoOrd <= PixelToCharMap[charCountIndex])
                    {
                        databaseLeftDockXCoOrd = PixelToCharMap[charCountIndex];
                        break;
                    }
                }

                // Covers positions past the last column, where the loop finds no entry and the
                // result would otherwise stay 0.
                if (leftCoOrd >= PixelToCharMap[MAX_TICKET_LINE_WIDTH])
                {
                    databaseLeftDockXCoOrd = PixelToCharMap[MAX_TICKET_LINE_WIDTH];
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: CalculateTicketControlLeftDock");
            }
            return databaseLeftDockXCoOrd;
        }
        #endregion Support Functions
        #region Tracker Creation

        //--------------------------------------------------------------------------
        private void SetRectangles()
        {
            // Places the side markers just outside _recBase and centred on it vertically: for (6,
            // 6, 100, 21) the left square is at (0, 13) and the right one at (106, 13), both 6x6.
            // _recControl covers the whole client area, so it relies on Create having already set
            // Bounds.
            try
            {//Create the smaller square graphics objects
                _log.Debug("START: SetRectangles");

                //Middle-Left
                _recSmall[6] = new Rectangle(new Point(_recBase.X - _sizSquare.Width,
                                                      _recBase.Y + ((_recBase.Height / 2) - (_sizSquare.Height / 2))),
                                            _sizSquare);
                //Middle-Right
                _recSmall[7] = new Rectangle(new Point(_recBase.X + _recBase.Width, 
                                                      _recBase.Y + ((_recBase.Height / 2) - (_sizSquare.Height / 2))),
                                            _sizSquare);
                //Main
                _recControl = new Rectangle(new Point(0, 0), Bounds.Size);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SetRectangles");
            }
        }

        //--------------------------------------------------------------------------
        public void Draw()
        {
            try
            {
                _log.Debug("START: Draw");
                // Fills and then outlines the slots of _recSmall; the visible markers are slots 6
                // and 7 as placed by SetRectangles.
                _grp.FillRectangles(Brushes.White, _recSmall);
                _grp.DrawRectangles(Pens.Black, _recSmall);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Draw");
            }
        }

        //--------------------------------------------------------------------------
        public Boolean Hit_Test(Point point)
        {
            // The side markers are tested before the body test because they also lie inside
            // _recControl. A point outside the overlay returns false with an arrow cursor;
            // otherwise the method returns true after choosing the border.
            try
            {
                _log.Debug("START: Hit_Test");
                //Check the mouse pointer against the control rectangle
                if (!_recControl.Contains(point))
                {
                    Cursor.Current = Cursors.Arrow;
                    return false;
                }

                //Check mouse pointer against middle left small square rectangle
                if (_recSmall[6].Contains(point))
                {
                    Cursor.Current = Cursors.SizeWE;
                    _intCurrentBorder = RESIZE_BORDER.RB_LEFT;
                }
                //Check mouse pointer against middle right small square rectangle
                else if (_recSmall[7].Contains(point))
                {
                    Cursor.Current = Cursors.SizeWE;
                    _intCurrentBorder = RESIZE_BORDER.RB_RIGHT;
                }
                else if (_recControl.Contains(point)) //we're inside control
                {
                    Cursor.Current = Cursors.SizeAll;
                    _intCurrentBorder = RESIZE_BORDER.RB_NONE;
                }
                return true;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Hit_Test");
            }
            return false;
        }

        //--------------------------------------------------------------------------
        public Boolean Hit_Test(Int32 x, Int32 y)
        {
            try
            {
                _log.Debug("START: Hit_Test");
                // Overload used by the mouse-move handler with the event's coordinates.
                return Hit_Test(new Point(x, y));
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Hit_Test");
            }
            return false;
        }

        //--------------------------------------------------------------------------
        private void Create()
        {
            try
            {
                _log.Debug("START: Create");
                // Sizes the overlay to the control plus one marker on each side plus one pixel,
                // shifted by the panel location. A 100x21 control at (40, 20) in a panel at (10,
                // 65) gives bounds (44, 79, 113, 34).
                Int32 squareWidth = _sizSquare.Width;
                Int32 squareHeight = _sizSquare.Height;
                Int32 controlHeight = _ctlCurrent.Bounds.Height + squareHeight * 2;
                Int32 controlWidth = _ctlCurrent.Bounds.Width + squareWidth * 2;

                this.Bounds = new Rectangle(_ctlCurrent.Bounds.X + _pntOffset.X - squareWidth,
                                            _ctlCurrent.Bounds.Y + _pntOffset.Y - squareHeight,
                                            controlWidth + 1, controlHeight + 1);
                // Puts the frame on top of its siblings so it lies above the control it surrounds.
                this.BringToFront();
                // This must follow the Bounds assignment, because SetRectangles reads Bounds.Size
                // for _recControl.
                Rect = this._ctlCurrent.Bounds;

                // Clips the overlay to the frame strips, so the control stays visible and
                // reachable through the hollow middle.
                this.Region = new Region(BuildFrame());
                // A new Graphics is taken after resizing, and Draw uses it on every paint.
                _grp = this.CreateGraphics();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Create");
            }
        }

        //--------------------------------------------------------------------------
        private GraphicsPath BuildFrame()
        {
            try
            {
                _log.Debug("START: BuildFrame");
                // Builds four strips in overlay coordinates. For a 100x21 control they are top (0,
                // 0, 113, 7), left (0, 7, 7, 28), bottom (7, 27, 107, 7) and right (106, 7, 7,
                // 19); together they enclose the area where the control shows through and cover
                // both marker squares.
                GraphicsPath gpath = new GraphicsPath();
                gpath.AddRectangle(new Rectangle(0, 0, _ctlCurrent.Width + (_sizSquare.Width * 2) + 1, _sizSquare.Height + 1));
                gpath.AddRectangle(new Rectangle(0, _sizSquare.Height + 1, _sizSquare.Width + 1, _ctlCurrent.Bounds.Height + (_sizSquare.Height) + 1));
                gpath.AddRectangle(new Rectangle(_sizSquare.Width + 1, (_ctlCurrent.Bounds.Height + (_sizSquare.Height)), _ctlCurrent.Width + _sizSquare.Width + 1, _sizSquare.Height + 1));
                gpath.AddRectangle(new Rectangle((_ctlCurrent.Width + _sizSquare.Width), _sizSquare.Height + 1, _sizSquare.Width + 1, _ctlCurrent.Height - 2));

                return gpath;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: BuildFrame");
            }
            return null;
        }
        //--------------------------------------------------------------------------
        private void InitializeComponent()
        {
            SuspendLayout();

            this.AutoScaleDimensions = new System.Drawing.SizeF(6, 13);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;

            this.Name = "RectTracker";
            this.Size = new System.Drawing.Size(249, 241);
            this.ResumeLayout(false);
            this.BackColor = System.Drawing.Color.Wheat;
            this.MouseUp += new System.Windows.Forms.MouseEventHandler(this.RectTracker_MouseUp);
            this.Paint += new System.Windows.Forms.PaintEventHandler(this.RectTracker_Paint);
            this.MouseMove += new System.Windows.Forms.MouseEventHandler(this.RectTracker_MouseMove);
        }
        
        #endregion Tracker Creation
        #region Mouse Handlers

        //--------------------------------------------------------------------------
        public void Mouse_Move(object sender, MouseEventArgs e)
        {
            try
            {
                _log.Debug("START: Mouse_Move");
                // A control shrunk below 8 pixels high or below one character wide is restored to
                // that minimum, and the current move is dropped.
                if (_ctlCurrent.Height < 8)
                {
                    this._ctlCurrent.Height = 8;
                    return;
                }
                if (_ctlCurrent.Width < this.PixelToCharMap[1])
                {
                    this._ctlCurrent.Width = this.PixelToCharMap[1];
                    return;
                }
                // Only the three values Hit_Test assigns are handled; any other border value
                // leaves the control unchanged.
                switch (_intCurrentBorder)
                {
                    // The new right edge is Left + Width + dx. Below the limit the width changes
                    // by dx; otherwise the right edge is pinned to the limit, so Left 200, Width
                    // 100, dx 20 and limit 315 give Width 115.
                    case RESIZE_BORDER.RB_RIGHT:    //Resizing our control on middle right termination node
                        if (_ctlCurrent.Left + _ctlCurrent.Width + e.X - _pntPreviousLeftClick.X < _intAbsoluteRight)
                        {
                            this._ctlCurrent.Width = this._ctlCurrent.Width + e.X - _pntPreviousLeftClick.X;
                        }
                        else
                        {
                            _ctlCurrent.Width = _intAbsoluteRight - this._ctlCurrent.Left;
                        }
                        break;
                    // Applied only when the new Left stays inside the limit; a move past it is
                    // ignored. Width changes by -dx, but Left follows only while the result is
                    // wider than one character, so at the minimum the right edge moves instead.
                    case RESIZE_BORDER.RB_LEFT:    //Resizing our control on middle left termination node
                        if (_ctlCurrent.Left + e.X - _pntPreviousLeftClick.X >= _intAbsoluteLeft)
                        {
                            _ctlCurrent.Width = _ctlCurrent.Width - e.X + _pntPreviousLeftClick.X;
                            if (_ctlCurrent.Width > this.PixelToCharMap[1])
                            {
                                _ctlCurrent.Left = _ctlCurrent.Left + e.X - _pntPreviousLeftClick.X;
                            }
                        }
                        break;
                    // The delta is applied only if every edge stays within the limits, with the
                    // bottom allowed one pixel past. Crossing the right or left limit pins the
                    // control against that side at its current Y; crossing only the top or bottom
                    // leaves it where it is.
                    case RESIZE_BORDER.RB_NONE:    //Moving our entire control on mouse move
                        if (this._ctlCurrent.Location.X + e.X - _pntPreviousLeftClick.X >= _intAbsoluteLeft)
                        {
                            if (_ctlCurrent.Location.X + e.X - _pntPreviousLeftClick.X + _ctlCurrent.Width < _intAbsoluteRight)
                            {
                                if (this._ctlCurrent.Location.Y + e.Y - _pntPreviousLeftClick.Y >= _intAbsoluteTop)
                                {
                                    if (this._ctlCurrent.Location.Y + e.Y - _pntPreviousLeftClick.Y + this._ctlCurrent.Height <= _intAbsoluteBottom + 1)
                                    {
                                        this._ctlCurrent.Location = new System.Drawing.Point(this._ctlCurrent.Location.X + e.X - _pntPreviousLeftClick.X, this._ctlCurrent.Location.Y + e.Y - _pntPreviousLeftClick.Y);
                                    }
                                }
                            }
                            else
                            {
                                _ctlCurrent.Location = new System.Drawing.Point(_intAbsoluteRight - this._ctlCurrent.Width, this._ctlCurrent.Location.Y);
                            }
                        }
                        else
                        {
                            _ctlCurrent.Location = new System.Drawing.Point(_intAbsoluteLeft, this._ctlCurrent.Location.Y);
                        }

                        break;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Mouse_Move");
            }
        }
        #endregion Mouse Handlers
        #region Miscellaneous

        //--------------------------------------------------------------------------
        public void MoveOffset(Int32 intOffset)
        {
            try
            {
                _log.Debug("START: MoveOffset");
                // A positive offset moves the overlay up by that many pixels the next time Create
                // places it; nothing is re-laid out until Create runs again, for example on
                // mouse-up.
                this._pntOffset.Y -= intOffset;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: MoveOffset");
            }
        }
        #endregion Miscellaneous
    }
}
