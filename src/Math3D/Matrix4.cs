using System;

namespace Math3D
{
    /// <summary>
    /// 4x4 transform for row vectors: a point is multiplied as p * M, so in a * b the steps of a
    /// take effect before those of b, and the translation sits in the last row.
    /// </summary>
    public class Matrix4
    {
        private double[,] m = new double[4, 4];

        public static Matrix4 Identity()
        {
            return Scaling(new Vector3(1, 1, 1));
        }

        public static Matrix4 Scaling(Vector3 scale)
        {
            Matrix4 ret = new Matrix4();
            ret.m[0, 0] = scale.X;
            ret.m[1, 1] = scale.Y;
            ret.m[2, 2] = scale.Z;
            ret.m[3, 3] = 1;
            return ret;
        }

        /// <summary>
        /// Turns by x about the x axis, then y about y, then z about z, in radians. A positive
        /// angle turns counter-clockwise seen from the positive axis (right-handed).
        /// </summary>
        public static Matrix4 rotate(double x, double y, double z)
        {
            Matrix4 rx = Identity(), ry = Identity(), rz = Identity();
            rx.m[1, 1] = rx.m[2, 2] = Math.Cos(x);
            rx.m[1, 2] = Math.Sin(x);
            rx.m[2, 1] = -Math.Sin(x);
            ry.m[0, 0] = ry.m[2, 2] = Math.Cos(y);
            ry.m[2, 0] = Math.Sin(y);
            ry.m[0, 2] = -Math.Sin(y);
            rz.m[0, 0] = rz.m[1, 1] = Math.Cos(z);
            rz.m[0, 1] = Math.Sin(z);
            rz.m[1, 0] = -Math.Sin(z);
            return rx * ry * rz;
        }

        /// <summary>
        /// Adds a move by (x, y, z) after the steps this matrix already holds.
        /// </summary>
        public void Translate(double x, double y, double z)
        {
            Matrix4 t = Identity();
            t.m[3, 0] = x;
            t.m[3, 1] = y;
            t.m[3, 2] = z;
            m = (this * t).m;
        }

        public static Matrix4 operator *(Matrix4 a, Matrix4 b)
        {
            Matrix4 ret = new Matrix4();
            for (int i = 0; i < 4; i++)
                for (int j = 0; j < 4; j++)
                    for (int k = 0; k < 4; k++)
                        ret.m[i, j] += a.m[i, k] * b.m[k, j];
            return ret;
        }

        public Vector4 Multiply(Vector4 v)
        {
            Vector4 ret;
            ret.X = v.X * m[0, 0] + v.Y * m[1, 0] + v.Z * m[2, 0] + v.W * m[3, 0];
            ret.Y = v.X * m[0, 1] + v.Y * m[1, 1] + v.Z * m[2, 1] + v.W * m[3, 1];
            ret.Z = v.X * m[0, 2] + v.Y * m[1, 2] + v.Z * m[2, 2] + v.W * m[3, 2];
            ret.W = v.X * m[0, 3] + v.Y * m[1, 3] + v.Z * m[2, 3] + v.W * m[3, 3];
            return ret;
        }
    }
}
