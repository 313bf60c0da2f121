/*
 * Models a box as eight corner points and answers geometric queries from them. The constructors
 * lay the corners out in one fixed order, and every other method reads edges, axes, sizes, faces
 * and the center from that order: corners 1, 3 and 4 lie one edge from corner 0 along x, y and z,
 * and corner 6 is opposite corner 0. Rotate, Transform and ApplyMatrix move the corners in place,
 * so a box may end up oriented. The axis-based methods (IsIntersecting, GetSide, GetPlane and
 * those built on them) then work on the moved corners.
 */
using System;
using System.Collections.Generic;

namespace Math3D
{
    public class BoundingBox
    {
        /// <summary>
        /// Corners 0 to 3 are the face at the start z, in the order start, +x, +x+y, +y; corners 4
        /// to 7 repeat that order one z edge further.
        /// </summary>
        private Point3d[] pts = new Point3d[8];
        
        /// <summary>
        /// All corners sit at the origin, so every size is 0 and each axis vector is (0,0,0).
        /// </summary>
        public BoundingBox()
		{
			for (int jj=0; jj<8; jj++)
			{
				pts[jj] = new Point3d(0,0,0);
			}
		}

        /// <summary>
        /// Builds the box from a start corner and sizes; e.g. (1, 2, 3, 4, 5, 6) puts corner 0 at
        /// (1,2,3) and corner 6 at (5,7,9).
        /// </summary>
        public BoundingBox(float x, float y, float z, float xSize, float ySize, float zSize)
        {
			//bugfix rounding errors
            x = (float)Math.Round(x, 2);
            y = (float)Math.Round(y, 2);
            z = (float)Math.Round(z, 2);

            // Sizes get the same two-decimal rounding as the start, e.g. 2.345678 becomes 2.35, so
            // each corner is a sum of rounded values.
            xSize = (float)Math.Round(xSize, 2);
            ySize = (float)Math.Round(ySize, 2);
            zSize = (float)Math.Round(zSize, 2);

            pts[0] = new Point3d(x, y, z);
            pts[1] = new Point3d(x+xSize, y, z);
            pts[2] = new Point3d(x+xSize, y+ySize, z);
            pts[3] = new Point3d(x, y+ySize, z);
            pts[4] = new Point3d(x, y, z+zSize);
            pts[5] = new Point3d(x+xSize, y, z+zSize);
            pts[6] = new Point3d(x+xSize, y+ySize, z+zSize);
            pts[7] = new Point3d(x, y+ySize, z+zSize);
        }

        /// <summary>
        /// Reads the box back as corner 0 plus (corner 6 minus corner 0), so the example above
        /// returns (1,2,3) and (4,5,6). After a rotation these sizes are the per-axis parts of the
        /// diagonal, not edge lengths.
        /// </summary>
        public void getBoundingBox(ref float x, ref float y, ref float z, ref float xSize, ref float ySize, ref float zSize)
        {
           
            x = pts[0].X;
            y = pts[0].Y;
            z = pts[0].Z;
            xSize = pts[6].X - pts[0].X;
            ySize = pts[6].Y - pts[0].Y;
            zSize = pts[6].Z - pts[0].Z;
        }

        /// <summary>
        /// Builds the axis-aligned box around the points from the smallest and largest coordinate
        /// on each axis; e.g. (1,5,0) and (3,2,4) give corner 0 at (1,2,0) and corner 6 at (3,5,4).
        /// </summary>
        public BoundingBox(Point3d[] points)
        {
            // These start values make the result match the points only for coordinates within
            // -100000 to 100000; an empty array leaves every minimum at 100000 and every maximum
            // at -100000.
            float maxX = -100000;
            float minX = 100000;
            float maxY = -100000;
            float minY = 100000;
            float maxZ = -100000;
            float minZ = 100000;

            for (int i = 0; i < points.Length; i++)
            {
                minX = System.Math.Min(minX, points[i].X);
                minY = System.Math.Min(minY, points[i].Y);
                minZ = System.Math.Min(minZ, points[i].Z);
                maxX = System.Math.Max(maxX, points[i].X);
                maxY = System.Math.Max(maxY, points[i].Y);
                maxZ = System.Math.Max(maxZ, points[i].Z);
            }

            pts[0] = new Point3d(minX, minY, minZ);
            pts[1] = new Point3d(maxX, minY, minZ);
            pts[2] = new Point3d(maxX, maxY, minZ);
            pts[3] = new Point3d(minX, maxY, minZ);
            pts[4] = new Point3d(minX, minY, maxZ);
            pts[5] = new Point3d(maxX, minY, maxZ);
            pts[6] = new Point3d(maxX, maxY, maxZ);
            pts[7] = new Point3d(minX, maxY, maxZ);
        }

        /// <summary>
        /// Returns the corner array itself, not a copy, so writes to it change this box.
        /// </summary>
        public Point3d[] GetPoints()
        {
            return pts;
        }

        /// <summary>
        /// New array holding the face built at the start z, corners 0 to 3 in index order.
        /// </summary>
        public Point3d[] GetBasePoints()
        {
            Point3d[] ret = new Point3d[4];
            ret[0] = pts[0];
            ret[1] = pts[1];
            ret[2] = pts[2];
            ret[3] = pts[3];
            return ret;
        }

        /// <summary>
        /// Returns the four corners of the face GetSide picks for align, the one whose outward
        /// normal points most against align; align (0,0,1) on an unrotated box gives corners 0 to
        /// 3. They come in index order, which on side faces does not run around the face, e.g. 0,
        /// 1, 4, 5.
        /// </summary>
        public Point3d[] GetPoints(Vector3 align)
        {
            Point3d[] ret = new Point3d[4];
            System.Collections.ArrayList al = new System.Collections.ArrayList();

            // GetSide returns only 0 to 5, so one case always runs and fills all four slots.
            int side = GetSide(align);
            switch (side)
            {
                case 0: //-z
                    al.Add(pts[0]);
                    al.Add(pts[1]);
                    al.Add(pts[2]);
                    al.Add(pts[3]);
                    break;
                case 1: //z
                    al.Add(pts[4]);
                    al.Add(pts[5]);
                    al.Add(pts[6]);
                    al.Add(pts[7]);
                    break;
                case 2: //-y
                    al.Add(pts[0]);
                    al.Add(pts[1]);
                    al.Add(pts[4]);
                    al.Add(pts[5]);
                    break;
                case 3: //y
                    al.Add(pts[2]);
                    al.Add(pts[3]);
                    al.Add(pts[6]);
                    al.Add(pts[7]);
                    break;
                case 4: //x
                    al.Add(pts[1]);
                    al.Add(pts[2]);
                    al.Add(pts[5]);
                    al.Add(pts[6]);
                    break;
                case 5: //-x
                    al.Add(pts[0]);
                    al.Add(pts[3]);
                    al.Add(pts[4]);
                    al.Add(pts[7]);
                    break;
            }

            for (int i = 0; i < al.Count; i++)
            {
                ret[i] = (Point3d)al[i];
            }

            return ret;
        }

		/// <summary>
		/// Rotates the corners in place. For each index 0 to 3 of the transformation's arrays, it
		/// combines into one matrix a translation by the negated pivot (xAxis, yAxis, zAxis),
		/// rotations about z, y and x with degrees turned to radians (90 becomes π/2), and a
		/// translation back to the pivot.
		/// </summary>
		public void Rotate(transformation trans)
        {
			Matrix4 mat = Matrix4.Identity();
			for (int i=0; i<4; i++)
			{
				mat.Translate(-trans.xAxis[i], -trans.yAxis[i], -trans.zAxis[i]);
				mat = mat * Math3D.Matrix4.rotate(0, 0,	trans.zRot[i]*Math.PI/180);
				mat = mat * Math3D.Matrix4.rotate(0, trans.yRot[i]*Math.PI/180, 0);
				mat = mat * Math3D.Matrix4.rotate((trans.xRot[i])*Math.PI/180, 0, 0);
				mat.Translate(trans.xAxis[i], trans.yAxis[i], trans.zAxis[i]);
			}

			// Each corner goes through the matrix as (X, Y, Z, 1); the W of 1 lets the
			// translations act, and the results are narrowed back to float.
			for (int i=0; i< 8; i++)
			{
				
				Math3D.Vector4 pt;
				pt.X = pts[i].X;
				pt.Y = pts[i].Y;
				pt.Z = pts[i].Z;
				pt.W = 1;
				pt = mat.Multiply(pt);
				pts[i].X = (float)pt.X;
				pts[i].Y = (float)pt.Y;
				pts[i].Z = (float)pt.Z;
			}
        }

		/// <summary>
		/// Builds the same four pivot rotations as Rotate, then adds a scaling by xScale, yScale
		/// and zScale and a translation by xTrans, yTrans and zTrans, and moves the corners through
		/// the combined matrix.
		/// </summary>
		public void Transform(transformation trans)
        {
			Matrix4 mat = Matrix4.Identity();
			for (int i=0; i<4; i++)
			{
				mat.Translate(-trans.xAxis[i], -trans.yAxis[i], -trans.zAxis[i]);
				mat = mat * Math3D.Matrix4.rotate(0, 0,	trans.zRot[i]*Math.PI/180);
				mat = mat * Math3D.Matrix4.rotate(0, trans.yRot[i]*Math.PI/180, 0);
				mat = mat * Math3D.Matrix4.rotate((trans.xRot[i])*Math.PI/180, 0, 0);
				mat.Translate(trans.xAxis[i], trans.yAxis[i], trans.zAxis[i]);
			}
			mat = mat * Math3D.Matrix4.Scaling(new Math3D.Vector3(trans.xScale, trans.yScale, trans.zScale));
			mat.Translate(trans.xTrans, trans.yTrans, trans.zTrans);


			for (int i=0; i< 8; i++)
			{
				
				Math3D.Vector4 pt;
				pt.X = pts[i].X;
				pt.Y = pts[i].Y;
				pt.Z = pts[i].Z;
				pt.W = 1;
				pt = mat.Multiply(pt);
				pts[i].X = (float)pt.X;
				pts[i].Y = (float)pt.Y;
				pts[i].Z = (float)pt.Z;
			}
        }
        
        /// <summary>
        /// Moves the corners through a caller's matrix with the same W of 1; the axis and size
        /// methods then read whatever edges the matrix leaves at corner 0.
        /// </summary>
        public void ApplyMatrix(Matrix4 mat)
        {
            for (int i = 0; i < 8; i++)
            {
                Math3D.Vector4 pt;
                pt.X = pts[i].X;
                pt.Y = pts[i].Y;
                pt.Z = pts[i].Z;
                pt.W = 1;
                pt = mat.Multiply(pt);
                pts[i].X = (float)pt.X;
                pts[i].Y = (float)pt.Y;
                pts[i].Z = (float)pt.Z;
            }
        }

        /// <summary>
        /// World axis-aligned extent of the corners, seeded from corner 0 so no coordinate limit
        /// applies; a 2 by 2 square rotated 45° about its start corner spans about -1.414 to 1.414
        /// in x.
        /// </summary>
        public void GetAABB(ref Vector3 min, ref Vector3 max)
        {
            min.X = max.X = pts[0].X;
            min.Y = max.Y = pts[0].Y;
            min.Z = max.Z = pts[0].Z;

            for (int i = 1; i < 8; i++)
            {
                if (pts[i].X < min.X)
                    min.X = pts[i].X;
                if (pts[i].X > max.X)
                    max.X = pts[i].X;

                if (pts[i].Y < min.Y)
                    min.Y = pts[i].Y;
                if (pts[i].Y > max.Y)
                    max.Y = pts[i].Y;

                if (pts[i].Z < min.Z)
                    min.Z = pts[i].Z;
                if (pts[i].Z > max.Z)
                    max.Z = pts[i].Z;
            }
        }

        #region "OBB-Based Collision"

        /// <summary>
        /// Separating-axis test between two oriented boxes. The center offset and both boxes are
        /// projected onto 15 axes: the three edge directions of each box and the nine cross
        /// products pairing one edge of each. The first axis where the projected offset exceeds the
        /// sum of projected half-sizes returns false; only when no axis separates them does it
        /// return true. The comparison is strict, so touching boxes intersect: unit cubes over x
        /// 0..1 and 1..2 give 1 against 0.5 + 0.5.
        /// </summary>
        public bool IsIntersecting(BoundingBox other)
        {
            //1. Compute the centers of both boxes, C0 and C1.
            Vector3 C0 = this.GetCenter() - other.GetCenter();

            //2. Compute the orthogonal direction vectors of the boxes; these are the box axes, A0, A1, and A2.
            Vector3[] A = new Vector3[3];
            // A and B are the unit edge directions toward corners 1, 3 and 4 of each box, and C0
            // is this center minus the other's.
            A[0] = GetXVector();
            A[1] = GetYVector();
            A[2] = GetZVector();

            //Get other boundingboxes orthogonal direction vectors
            Vector3[] B = new Vector3[3];           
            B[0] = other.GetXVector();
            B[1] = other.GetYVector();
            B[2] = other.GetZVector();

            // Half-sizes line up with the axes: width with x, depth with the y edge to corner 3,
            // and height with the z edge to corner 4.
            double[] ext0 = new double[3];
            ext0[0] = GetWidth()/2;
            ext0[1] = GetDepth()/2;
            ext0[2] = GetHeight()/2;

            double[] ext1 = new double[3];
            ext1[0] = other.GetWidth()/2;
            ext1[1] = other.GetDepth()/2;
            ext1[2] = other.GetHeight()/2;

            // r holds each dot product of this box's axes with the other's, arv holds their
            // absolute values, and q holds the offset on this box's axes. The first three tests
            // fill them row by row, and the cross-axis tests reuse them.
            double[,] r = new double[3,3];
            double[,] arv = new double[3,3];
            double[] q = new double[3];

            //Axis B0
            r[0,0] = A[0].dotProduct(B[0]);
            r[0,1] = A[0].dotProduct(B[1]);
            r[0,2] = A[0].dotProduct(B[2]);
            q[0] = A[0].dotProduct(C0);
            arv[0,0] = Math.Abs(r[0,0]);
            arv[0,1] = Math.Abs(r[0,1]);
            arv[0,2] = Math.Abs(r[0,2]);
            // This test uses this box's axis A0: |q[0]| is compared with its half-width plus the
            // other box's half-sizes weighted by |A0·Bj|.
            double rad, absq = Math.Abs(q[0]), sum = ext1[0]*arv[0,0] + ext1[1]*arv[0,1] + ext1[2]*arv[0,2];
            double boundingSum = ext0[0] + sum;
			if(absq > boundingSum)
            {
				return false;
            }

            //Axis B1
            r[1,0] = A[1].dotProduct(B[0]);
            r[1,1] = A[1].dotProduct(B[1]);
            r[1,2] = A[1].dotProduct(B[2]);
            q[1] = A[1].dotProduct(C0);
            arv[1,0] = Math.Abs(r[1,0]);
            arv[1,1] = Math.Abs(r[1,1]);
            arv[1,2] = Math.Abs(r[1,2]);
            absq = Math.Abs(q[1]);
            sum = ext1[0]*arv[1,0] + ext1[1]*arv[1,1] + ext1[2]*arv[1,2];
            boundingSum = ext0[1] + sum;
            if(absq > boundingSum)
            {
				return false;
            }

            //Axis B2
            r[2,0] = A[2].dotProduct(B[0]);
            r[2,1] = A[2].dotProduct(B[1]);
            r[2,2] = A[2].dotProduct(B[2]);
            q[2] = A[2].dotProduct(C0);
            arv[2,0] = Math.Abs(r[2,0]);
            arv[2,1] = Math.Abs(r[2,1]);
            arv[2,2] = Math.Abs(r[2,2]);
            absq = Math.Abs(q[2]);
            sum = ext1[0]*arv[2,0] + ext1[1]*arv[2,1] + ext1[2]*arv[2,2];
            boundingSum = ext0[2] + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A0
            absq = Math.Abs(B[0].dotProduct(C0));
            // From here the offset is projected onto the other box's axes, and this box's
            // half-sizes are weighted by a column of arv, here |Ai·B0|.
            rad = ext0[0]*arv[0,0] + ext0[1]*arv[1,0] + ext0[2]*arv[2,0];
            boundingSum = rad + ext1[0];
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A1
            absq = Math.Abs(B[1].dotProduct(C0));
            rad = ext0[0]*arv[0,1] + ext0[1]*arv[1,1] + ext0[2]*arv[2,1];
            boundingSum = rad + ext1[1];
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A2
            absq = Math.Abs(B[2].dotProduct(C0));
            rad = ext0[0]*arv[0,2] + ext0[1]*arv[1,2] + ext0[2]*arv[2,2];
            boundingSum = rad + ext1[2];
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A0xB0
            absq = Math.Abs(q[2]*r[1,0] - q[1]*r[2,0]);
            // On the axis A0×B0 the projected offset reduces to q[2]·r[1,0] − q[1]·r[2,0], and
            // each radius uses only the two axes not in the cross product. If A0 and B0 are
            // parallel, both sides are zero in exact arithmetic, so this axis reports no gap.
            rad = ext0[1]*arv[2,0] + ext0[2]*arv[1,0];
            sum = ext1[1]*arv[0,2] + ext1[2]*arv[0,1];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A0xB1
            absq = Math.Abs(q[2]*r[1,1] - q[1]*r[2,1]);
            rad = ext0[1]*arv[2,1] + ext0[2]*arv[1,1];
            sum = ext1[0]*arv[0,2] + ext1[2]*arv[0,0];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A0xB2
            absq = Math.Abs(q[2]*r[1,2] - q[1]*r[2,2]);
            rad = ext0[1]*arv[2,2] + ext0[2]*arv[1,2];
            sum = ext1[0]*arv[0,1] + ext1[1]*arv[0,0];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A1xB0
            absq = Math.Abs(q[0]*r[2,0] - q[2]*r[0,0]);
            rad = ext0[0]*arv[2,0] + ext0[2]*arv[0,0];
            sum = ext1[1]*arv[1,2] + ext1[2]*arv[1,1];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A1xB1
            absq = Math.Abs(q[0]*r[2,1] - q[2]*r[0,1]);
            rad = ext0[0]*arv[2,1] +ext0[2]*arv[0,1];
            sum = ext1[0]*arv[1,2] + ext1[2]*arv[1,0];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A1xB2
            absq = Math.Abs(q[0]*r[2,2] - q[2]*r[0,2]);
            rad = ext0[0]*arv[2,2] + ext0[2]*arv[0,2];
            sum = ext1[0]*arv[1,1] + ext1[1]*arv[1,0];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A2xB0
            absq = Math.Abs(q[1]*r[0,0] - q[0]*r[1,0]);
            rad = ext0[0]*arv[1,0] + ext0[1]*arv[0,0];
            sum = ext1[1]*arv[2,2] + ext1[2]*arv[2,1];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A2xB1
            absq = Math.Abs(q[1]*r[0,1] - q[0]*r[1,1]);
            rad = ext0[0]*arv[1,1] + ext0[1]*arv[0,1];
            sum = ext1[0]*arv[2,2] + ext1[2]*arv[2,0];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }

            //Axis A2xB2
            absq = Math.Abs(q[1]*r[0,2] - q[0]*r[1,2]);
            rad = ext0[0]*arv[1,2] + ext0[1]*arv[0,2];
            sum = ext1[0]*arv[2,1] + ext1[1]*arv[2,0];
            boundingSum = rad + sum;
            if (absq > boundingSum)
            {
                return false;
            }
            return true;
        }
        
        /// <summary>
        /// Unit direction from corner 0 to corner 1; a zero-length edge gives (0,0,0) from
        /// Normalized. GetYVector and GetZVector do the same toward corners 3 and 4.
        /// </summary>
        public Vector3 GetXVector()
        {
            Vector3 vxP2 = new Vector3(pts[1]);
            Vector3 vP1 = new Vector3(pts[0]);
            Vector3 tempVec = vxP2 - vP1;
            tempVec = tempVec.Normalized;
            return tempVec;
        }
        
        public Vector3 GetYVector()
        {
            Vector3 vxP2 = new Vector3(pts[3]);
            Vector3 vP1 = new Vector3(pts[0]);
            Vector3 tempVec = vxP2 - vP1;
            tempVec = tempVec.Normalized;
            return tempVec;
        }
        
        public Vector3 GetZVector()
        {
            Vector3 vxP2 = new Vector3(pts[4]);
            Vector3 vP1 = new Vector3(pts[0]);
            Vector3 tempVec = vxP2 - vP1;
            tempVec = tempVec.Normalized;
            return tempVec;
        }
        
        /// <summary>
        /// Edge length from corner 0 to corner 1; GetDepth measures to corner 3 and GetHeight to
        /// corner 4, matching the axis methods.
        /// </summary>
        public double GetWidth()
        {
            Vector3 vxP2 = new Vector3(pts[1]);
            Vector3 vP1 = new Vector3(pts[0]);

            double width;

            width = (vxP2 - vP1).Length;
            return width;
        }
        
        public double GetHeight()
        {
            Vector3 vxP2 = new Vector3(pts[4]);
            Vector3 vP1 = new Vector3(pts[0]);

            double length;

            length = (vxP2 - vP1).Length;
            return length;
        }
        
        public double GetDepth()
        {
            Vector3 vxP2 = new Vector3(pts[3]);
            Vector3 vP1 = new Vector3(pts[0]);

            double height;

            height = (vxP2 - vP1).Length;
            return height;
        }

        /// <summary>
        /// Steps from corner 0 half of each edge along its direction, so the result stays the
        /// middle after a rotation; start (0,0,0) with sizes 2, 4, 6 gives (1,2,3).
        /// </summary>
        public Point3d GetCenter()
        {
            Point3d retPt = pts[0];
            retPt += GetXVector() * 0.5 * GetWidth();
            retPt += GetYVector() * 0.5 * GetDepth();
            retPt += GetZVector() * 0.5 * GetHeight();

            return retPt;
        }

		#endregion

        /// <summary>
        /// Builds a new box from both boxes' 16 corners with the point-list constructor. The union
        /// is therefore axis-aligned, encloses rotated inputs by their corners, and keeps that
        /// constructor's coordinate range; neither input changes.
        /// </summary>
        public BoundingBox GetUnion(BoundingBox other)
        {
            Point3d[] sortedPoints = GetPoints();
            Point3d[] otherSortedPoints = other.GetPoints();

            Point3d[] unionPoints = new Point3d[pts.Length + otherSortedPoints.Length];
            int pointCounter = 0;
            for (int i = 0; i < sortedPoints.Length; i++)
            {
                unionPoints[pointCounter] = sortedPoints[i];
                pointCounter++;
            }
            for (int i = 0; i < otherSortedPoints.Length; i++)
            {
                unionPoints[pointCounter] = otherSortedPoints[i];
                pointCounter++;
            }

            BoundingBox unionBox = new BoundingBox(unionPoints);
            return unionBox;
        }
		
        /// <summary>
        /// Measures how far this box reaches into the other along align. The plane is the other
        /// box's face whose normal points most along align (GetSide on -align), and the result is
        /// the largest distance from it to the corners of this box's face most against align.
        /// Non-intersecting boxes give 0. E.g. with the other over z 0..10, this box over 9.5..12
        /// and align (0,0,1), the plane is z = 10, the corners sit at 9.5, and the result is 0.5.
        /// </summary>
        public double GetIntersectionDistance(BoundingBox other, Vector3 align)
        {
            double result = 0;

            if (!IsIntersecting(other))
                return 0;

            int otherPlane = other.GetSide(-align);
            Plane iPlane = other.GetPlane(otherPlane);
			
            Point3d[] sortedPoints = GetPoints(align);
            for (int i = 0; i < sortedPoints.Length; i++)
            {
                double dist = iPlane.GetDistance(sortedPoints[i]);
                if (dist > result)
                    result = dist;
            }

            return result;
        }

        /// <summary>
        /// Picks the face whose outward normal has the smallest dot product with align. The six
        /// products are keys of a SortedList, which sorts ascending, and the first entry's value is
        /// the face (0 -z, 1 z, 2 -y, 3 y, 4 x, 5 -x). Align (1,0,0) on an unrotated box gives 5.
        /// </summary>
        public int GetSide(Vector3 align)
        {
            Vector3 x = GetXVector();
            Vector3 y = GetYVector();
            Vector3 z = GetZVector();

            double dotX = x.dotProduct(align);
            double dotY = y.dotProduct(align);
            double dotZ = z.dotProduct(align);

            System.Collections.SortedList al = new System.Collections.SortedList();

            // SortedList.Add throws on an existing key, so duplicates are skipped, and on a tie
            // the face added first wins, in the order 5, 2, 0, 4, 3, 1. Because 0 and -0 count as
            // one key, a zero align returns 5.
            al.Add(-dotX, 5);
            if (!al.ContainsKey(-dotY))
                al.Add(-dotY, 2);
            if (!al.ContainsKey(-dotZ))
                al.Add(-dotZ, 0);
            if (!al.ContainsKey(dotX))
                al.Add(dotX, 4);
            if (!al.ContainsKey(dotY))
                al.Add(dotY, 3);
            if (!al.ContainsKey(dotZ))
                al.Add(dotZ, 1);

            System.Collections.IDictionaryEnumerator enumerator = al.GetEnumerator();
            enumerator.MoveNext();
            return (int)enumerator.Value;
        }

        /// <summary>
        /// Plane of the face through one of its corners with the outward unit normal; corner 0
        /// serves the three faces that contain it. A number outside 0 to 5 gives a plane with a
        /// zero normal.
        /// </summary>
        public Plane GetPlane(int side)
        {
            switch (side)
            {
                case 0: //-z
                    return new Plane(pts[0], -GetZVector());
                case 1: //z
                    return new Plane(pts[4], GetZVector());
                case 2: //-y
                    return new Plane(pts[0], -GetYVector());
                case 3: //y
                    return new Plane(pts[3], GetYVector());
                case 4: //x
                    return new Plane(pts[1], GetXVector());
                case 5: //-x
                    return new Plane(pts[0], -GetXVector());
            }
            return new Plane();
        }

        /// <summary>
        /// Distance from corner 0 along align to the nearest face plane the ray reaches ahead of
        /// it. The three faces through corner 0 give t = 0, and GetIntersectPoint rejects them.
        /// With start (0,0,0) and sizes 2, 4, 6, align (0,0,1) gives 6, and (1,1,0) meets x = 2
        /// first at about 2.83. A zero align, or one meeting planes only behind the start, gives 0.
        /// </summary>
        public double GetLength(Vector3 align)
        {
            Point3d sPt = pts[0];
            Vector3 sVec = align * 1000000;

            Vector3 v = new Vector3();

            System.Collections.SortedList al = new System.Collections.SortedList();
            for (int i = 0; i < 6; i++)
            {
                Plane pl = GetPlane(i);
				pl.Flip();
                Point3d intersPt = pl.GetIntersectPoint(sPt, sVec);
                if (!intersPt.IsValid())
                    continue;

                Vector3 x1 = new Vector3(sPt);
                Vector3 x2 = new Vector3(intersPt);
                v = x2 - x1;
                // Faces hit at the same distance, such as at a cube's corner, share one key.
                al[v.Length] = null;
            }

            if (al.Count == 0)
                return 0;

            System.Collections.IDictionaryEnumerator enumerator = al.GetEnumerator();
            enumerator.MoveNext();
            double shortestLength = (double)enumerator.Key;
            return shortestLength;
        }

        /// <summary>
        /// Closest pair of base corners between the two boxes after flattening them to z = 0, found
        /// by trying all 16 pairs. Pair (0,0) seeds the search and only a strictly shorter pair
        /// replaces it, so ties keep the earlier one. Bases over x 0..1 and 3..4 with y 0..1 return
        /// (1,0,0) and (3,0,0).
        /// </summary>
        public Point3d[] GetMeasurePoints(BoundingBox other)
        {
            Point3d[] ret = new Point3d[2];
            Point3d[] pts1 = GetBasePoints();
            Point3d[] pts2 = other.GetBasePoints();

            for (int i = 0; i < pts1.Length; i++)
            {
                pts1[i].Z = 0;
            }
            for (int i = 0; i < pts2.Length; i++)
            {
                pts2[i].Z = 0;
            }

            Vector3 len = new Vector3();
            for (int i = 0; i < pts1.Length; i++)
            {
                for (int j = 0; j < pts2.Length; j++)
                {
                    if (i == 0 && j == 0)
                    {
                        len = new Vector3(pts1[i].X, pts1[i].Y, pts1[i].Z) - new Vector3(pts2[j].X, pts2[j].Y, pts2[j].Z);
                        ret[0] = pts1[i];
                        ret[1] = pts2[j];
                        continue;
                    }

                    Vector3 l1 = new Vector3(pts1[i].X, pts1[i].Y, pts1[i].Z) - new Vector3(pts2[j].X, pts2[j].Y, pts2[j].Z);
                    if (l1.Length < len.Length)
                    {
                        len = l1;
                        ret[0] = pts1[i];
                        ret[1] = pts2[j];
                    }
                }
            }

            return ret;
        }

    }
}
