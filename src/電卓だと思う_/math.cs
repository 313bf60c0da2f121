/*
 * A Windows Forms calculator with a display label over a grid of keypad buttons, driven entirely
 * by Click handlers that share the form's fields. Input runs in two phases, switched by 一回目の入力:
 * digits build a, an operator key records one of four flags and moves to building b, and "="
 * combines them, then carries the result back into a. Each digit button has two handlers: a shared
 * one that clears a shown result, and a per-digit one that updates the operand and appends to the
 * display. Reset restores the starting state from any point.
 */
using System;
using System.Windows.Forms;
using System.Drawing;

namespace 電卓だと思う_
{
    class TopLabel
    {
        /// <summary>
        /// Sets up the given label as the top 100-pixel strip across the full 600-pixel width,
        /// aligned bottom-right so appended digits grow leftward. The TopLabel keeps no reference
        /// to it, so later display changes go through the label itself.
        /// </summary>
        public TopLabel(Label lb)
        {
            lb.Left = 0;
            lb.Top = 0;
            lb.Width = 600;
            lb.Height = 100;
            lb.TextAlign = ContentAlignment.BottomRight;
            lb.Font = new Font("BIZ UDB ゴシック", 60);
        }
    }

    class Btn
    {
        string mSymbol;
        int mX;
        int mY;
        int mA;
        int mB;

        public Button mBtn = new Button();

        /// <summary>
        /// Places the Button at pixel position (x, y) with width a and height b. The caller still
        /// has to set Parent and attach Click handlers, which program does for every slot.
        /// </summary>
        public Btn(string symbol, int x, int y, int a, int b)
        {
            mSymbol = symbol;
            mX = x;
            mY = y;
            mA = a;
            mB = b;

            mBtn.Left = mX;
            mBtn.Top = mY;
            mBtn.Width = mA;
            mBtn.Height = mB;
            mBtn.Font = new Font("BIZ UDB ゴシック", 50);
            mBtn.Text = symbol;
        }
    }

    class program: Form
    {
        TopLabel mToplb;

        /// <summary>
        /// True while digits go into a, false after an operator while digits go into b. Operator
        /// keys act only while it is true, and "=" acts only while it is false.
        /// </summary>
        bool 一回目の入力 = true;
        /// <summary>
        /// At most one of the four operator flags is set at a time. An operator key sets one only
        /// in the first phase and then leaves that phase, "=" clears the one it uses, and reset
        /// clears all four.
        /// </summary>
        bool 足し算 = false;
        bool 引き算 = false;
        bool 掛け算 = false;
        bool 割り算 = false;
        /// <summary>
        /// a and b are built by decimal shifting, and as floats they hold about seven significant
        /// digits, so longer entries are rounded. c holds the last result.
        /// </summary>
        float a = 0;
        float b = 0;
        float c = 0;

        Label lb = new Label();

        /// <summary>
        /// Seventeen slots, one per keypad button; the click wiring below assumes indices 0 to 16.
        /// </summary>
        Btn[] mBtn = new Btn[16+1];

        public program()
        {
            // 600 pixels of height fits the 100-pixel label row plus five 100-pixel button rows.
            ClientSize = new Size(600, 600);

            mToplb = new TopLabel(lb);

            // Buttons form a four-column grid of 100-pixel cells starting below the label at y =
            // 100. The operators sit in the right column at x = 300.
            mBtn[0] = new Btn("7", 0, 100, 100, 100);
            mBtn[1] = new Btn("8", 100, 100, 100, 100);
            mBtn[2] = new Btn("9", 200, 100, 100, 100);
            mBtn[3] = new Btn("÷", 300, 100, 100, 100);
            mBtn[4] = new Btn("4", 0, 200, 100, 100);
            mBtn[5] = new Btn("5", 100, 200, 100, 100);
            mBtn[6] = new Btn("6", 200, 200, 100, 100);
            mBtn[7] = new Btn("×", 300, 200, 100, 100);
            mBtn[8] = new Btn("1", 0, 300, 100, 100);
            mBtn[9] = new Btn("2", 100, 300, 100, 100);
            mBtn[10] = new Btn("3", 200, 300, 100, 100);
            mBtn[11] = new Btn("-", 300, 300, 100, 100);
            mBtn[12] = new Btn("0", 0, 400, 100, 100);
            // "00" spans two cells and reset spans three, so each row still fills 400 pixels.
            mBtn[13] = new Btn("00", 100, 400, 200, 100);
            mBtn[14] = new Btn("+", 300, 400, 100, 100);
            mBtn[15] = new Btn("リセット", 0, 500, 300, 100);
            mBtn[16] = new Btn("=", 300, 500, 100, 100);

            lb.Parent = this;
            // Every slot must be filled above, or this loop fails on a null element.
            for (int i=0; i<mBtn.Length; i++)
            {
                mBtn[i].mBtn.Parent = this;
            }

            // Wired before each digit's own handler, so it runs first.
            foreach (int i in new int[] { 0, 1, 2, 4, 5, 6, 8, 9, 10, 12, 13 })
            {
                mBtn[i].mBtn.Click += mBtn_数字click;
            }
            mBtn[0].mBtn.Click += mBtn_7click;
            mBtn[1].mBtn.Click += mBtn_8click;
            mBtn[2].mBtn.Click += mBtn_9click;
            mBtn[3].mBtn.Click += mBtn_割click;
            mBtn[4].mBtn.Click += mBtn_4click;
            mBtn[5].mBtn.Click += mBtn_5click;
            mBtn[6].mBtn.Click += mBtn_6click;
            mBtn[7].mBtn.Click += mBtn_掛click;
            mBtn[8].mBtn.Click += mBtn_1click;
            mBtn[9].mBtn.Click += mBtn_2click;
            mBtn[10].mBtn.Click += mBtn_3click;
            mBtn[11].mBtn.Click += mBtn_引click;
            mBtn[12].mBtn.Click += mBtn_0click;
            mBtn[13].mBtn.Click += mBtn_00click;
            mBtn[14].mBtn.Click += mBtn_足click;
            mBtn[15].mBtn.Click += mBtn_リセットclick;
            mBtn[16].mBtn.Click += mBtn_等click;
        }

        /// <summary>
        /// A digit right after "=" starts a new first operand, so the number typed is the number
        /// shown; the shown result is not extended.
        /// </summary>
        public void mBtn_数字click(object sender, EventArgs e)
        {
            if (lb.Text.StartsWith("= "))
            {
                lb.Text = "";
                a = 0;
            }
        }

        /// <summary>
        /// Shifts the active operand one decimal place and adds the digit. For example, pressing 1
        /// then 2 gives a = 0*10+1 = 1, then 1*10+2 = 12, with the display "12". The other digit
        /// handlers follow the same pattern, and the display and operand stay in step only through
        /// these paired updates.
        /// </summary>
        public void mBtn_7click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 7;
                lb.Text += "7";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 7;
                lb.Text += "7";
            }
        }

        public void mBtn_8click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 8;
                lb.Text += "8";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 8;
                lb.Text += "8";
            }
        }

        public void mBtn_9click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 9;
                lb.Text += "9";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 9;
                lb.Text += "9";
            }
        }
        /// <summary>
        /// Replaces the display with the symbol, so the first operand disappears from view but
        /// stays in a. Pressing it again, or pressing any operator while b is being typed, does
        /// nothing.
        /// </summary>
        public void mBtn_割click(object sender, EventArgs e)
        {
            if (一回目の入力 == true)
            {
                lb.Text = "÷ ";
                割り算 = true;
                一回目の入力 = false;
            }
        }

        public void mBtn_4click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 4;
                lb.Text += "4";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 4;
                lb.Text += "4";
            }
        }

        public void mBtn_5click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 5;
                lb.Text += "5";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 5;
                lb.Text += "5";
            }
        }

        public void mBtn_6click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 6;
                lb.Text += "6";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 6;
                lb.Text += "6";
            }
        }

        public void mBtn_掛click(object sender, EventArgs e)
        {
            if (一回目の入力 == true)
            {
                lb.Text = "× ";
                掛け算 = true;
                一回目の入力 = false;
            }
        }

        public void mBtn_1click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 1;
                lb.Text += "1";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 1;
                lb.Text += "1";
            }
        }

        public void mBtn_2click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 2;
                lb.Text += "2";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 2;
                lb.Text += "2";
            }
        }

        public void mBtn_3click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10 + 3;
                lb.Text += "3";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10 + 3;
                lb.Text += "3";
            }
        }

        public void mBtn_引click(object sender, EventArgs e)
        {
            if (一回目の入力 == true)
            {
                lb.Text = "- ";
                引き算 = true;
                一回目の入力 = false;
            }
        }

        /// <summary>
        /// Only multiplies, so while the operand is still 0 it stays 0 but "0" is still appended.
        /// Typing 0, 0, 7 shows "007" while a = 7.
        /// </summary>
        public void mBtn_0click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 10;
                lb.Text += "0";
            }
            else if (一回目の入力 == true)
            {
                a = a * 10;
                lb.Text += "0";
            }
        }
        
        /// <summary>
        /// Shifts two places at once. For example, 5 then 00 gives 5*100 = 500 and the display
        /// "500".
        /// </summary>
        public void mBtn_00click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                b = b * 100;
                lb.Text += "00";
            }
            else if (一回目の入力 == true)
            {
                a = a * 100;
                lb.Text += "00";
            }
        }

        public void mBtn_足click(object sender, EventArgs e)
        {
            if (一回目の入力 == true)
            {
                lb.Text = "+ ";
                足し算 = true;
                一回目の入力 = false;
            }
        }

        /// <summary>
        /// Works in either phase, including after "=". c is not cleared, but the next "="
        /// overwrites it before reading it.
        /// </summary>
        public void mBtn_リセットclick(object sender, EventArgs e)
        {
            lb.Text = "";
            a = 0;
            b = 0;
            足し算 = false;
            引き算 = false;
            掛け算 = false;
            割り算 = false;
            一回目の入力 = true;
        }

        /// <summary>
        /// Traced example: 12, +, 3, = leaves a = 12, sets 足し算 and b = 3, then c = 15. The display
        /// becomes "= 15", a = 15 and b = 0. Pressing + next continues from 15, while pressing a
        /// digit clears a first.
        /// </summary>
        public void mBtn_等click(object sender, EventArgs e)
        {
            if (一回目の入力 == false)
            {
                lb.Text = "= ";

                if (足し算 == true)
                {
                    c = a + b;
                    足し算 = false;
                }
                else if (引き算 == true)
                {
                    c = a - b;
                    引き算 = false;
                }
                else if (掛け算 == true)
                {
                    c = a * b;
                    掛け算 = false;
                }
                else if (割り算 == true)
                {
                    // Float division by zero yields infinity or NaN rather than throwing, and that
                    // value is shown and carried into a.
                    c = a / b;
                    割り算 = false;
                }
                // ToString formats with the current culture, so the decimal separator follows
                // system settings.
                lb.Text += c.ToString();
                // The result becomes the first operand of the next calculation, and b is zeroed so
                // the next second operand builds from 0. The display keeps showing "= " and the
                // result until a digit starts a new number.
                a = c;
                b = 0;
                一回目の入力 = true;
            }
        }

        public static void Main()
        {
            // Runs the message loop until the form closes, and all work happens in the Click
            // handlers.
            Application.Run(new program());
        }
    }
}
