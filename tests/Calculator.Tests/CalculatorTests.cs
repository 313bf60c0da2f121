/*
 * Drives the calculator form as a user would, by raising Click on buttons found by their text, and
 * checks the text of the form's single label after each sequence. xUnit builds a new class
 * instance for each test, so each test starts from a fresh form, while presses within one test
 * share its running state.
 */
using System;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace 電卓だと思う_.Tests
{
    public class CalculatorTests
    {
        readonly program form = new program();

        /// <summary>
        /// Raises each key's Click through the handlers that the form wired, then returns the
        /// display.
        /// </summary>
        string Press(params string[] keys)
        {
            // OnClick is protected on Control, so it can only be reached through reflection.
            MethodInfo onClick = typeof(Control).GetMethod("OnClick", BindingFlags.NonPublic | BindingFlags.Instance);
            foreach (string key in keys)
            {
                // Single throws unless exactly one button carries the key's text.
                Button button = form.Controls.OfType<Button>().Single(b => b.Text == key);
                onClick.Invoke(button, new object[] { EventArgs.Empty });
            }
            return form.Controls.OfType<Label>().Single().Text;
        }

        [Fact]
        public void DigitsAndDoubleZeroBuildANumber()
        {
            // "00" appends two zeros, so 12345678, 00, 9, 00 gives 1234567800900.
            Assert.Equal("1234567800900", Press("1", "2", "3", "4", "5", "6", "7", "8", "00", "9", "00"));
            Assert.Equal("+ 1", Press("+", "1"));
        }

        [Theory]
        [InlineData("+", "= 10")]
        [InlineData("-", "= 6")]
        [InlineData("×", "= 16")]
        [InlineData("÷", "= 4")]
        public void EachOperatorWithEquals(string op, string display)
        {
            Assert.Equal(display, Press("8", op, "2", "="));
        }

        [Fact]
        public void ChainGoesOnFromTheLastResult()
        {
            Assert.Equal("= 8", Press("5", "+", "3", "="));
            // Pressing × right after = reuses 8 as the left operand: 8 × 2 = 16.
            Assert.Equal("= 16", Press("×", "2", "="));
            // a second operator before "=" is ignored
            Assert.Equal("= 13", Press("-", "+", "3", "="));
        }

        [Fact]
        public void ADigitAfterEqualsStartsANewNumber()
        {
            Assert.Equal("= -3", Press("2", "-", "5", "="));
            Assert.Equal("7", Press("7"));
            Assert.Equal("= 8", Press("+", "1", "="));
        }

        [Fact]
        public void ResetClearsNumbersAndOperator()
        {
            Press("5", "×", "3");
            Assert.Equal("", Press("リセット"));
            Assert.Equal("= 5", Press("2", "+", "3", "="));
        }

        [Fact]
        public void EqualsBeforeAnyOperatorDoesNothing()
        {
            // Pressing = without an operator leaves 5 shown, and the next line still uses it: 5 +
            // 1 = 6.
            Assert.Equal("5", Press("5", "="));
            Assert.Equal("= 6", Press("+", "1", "="));
        }
    }
}
