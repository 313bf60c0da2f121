/*
 * Checks the geometry library and the formula parser against small cases whose results can be
 * worked out by hand. Helpers build points with z defaulting to 0, compare coordinates to four
 * decimal places, make counter-clockwise squares and build a z-axis turn in degrees about a pivot.
 * The tests then go from vector arithmetic through planes, triangles and polygons to bounding
 * boxes, Matrix4 and FormParser.
 */
using System;
using System.Collections;
using Math3D;
using Xunit;

namespace Math3D.Tests
{
    public class Math3DTests
    {
        static Point3d P(float x, float y, float z = 0) { return new Point3d(x, y, z); }

        static void Near(double x, double y, double z, Vector3 v)
        {
            // Precision 4 rounds both values to four decimals before comparing, which absorbs
            // float coordinates and trigonometry error.
            Assert.Equal(x, v.X, 4);
            Assert.Equal(y, v.Y, 4);
            Assert.Equal(z, v.Z, 4);
        }

        static void Near(double x, double y, double z, Point3d p)
        {
            Near(x, y, z, new Vector3(p));
        }

        static Point3d[] Square(float x, float y, float size)
        {
            // Corners run counter-clockwise from (x, y), which PolygonArea reports as positive
            // area, for example 1 for a unit square.
            return new Point3d[] { P(x, y), P(x + size, y), P(x + size, y + size), P(x, y + size) };
        }

        static transformation TurnZ(float degrees, float pivotX, float pivotY)
        {
            transformation trans = new transformation();
            trans.zRot[0] = degrees;
            trans.xAxis[0] = pivotX;
            trans.yAxis[0] = pivotY;
            return trans;
        }

        [Fact]
        public void VectorAndPointArithmetic()
        {
            Vector3 a = new Vector3(1, 2, 3), b = new Vector3(4, 5, 6);
            Near(5, 7, 9, a + b);
            Near(-3, -3, -3, a - b);
            Near(2, 4, 6, 2 * a);
            // 1*4 + 2*5 + 3*6 = 32.
            Assert.Equal(32, a.dotProduct(b));
            Near(0, 0, 1, new Vector3(1, 0, 0).crossProduct(new Vector3(0, 1, 0)));
            Assert.Equal(5, new Vector3(3, 4, 0).Length);
            Near(0.6, 0.8, 0, new Vector3(3, 4, 0).Normalized);
            // Normalizing a zero vector gives zero rather than NaN.
            Near(0, 0, 0, Vector3.Zero().Normalized);
            // Angles come back in radians, and the lengths of the two vectors do not matter.
            Assert.Equal(Math.PI / 2, new Vector3(1, 0, 0).angle(new Vector3(0, 2, 0)), 6);
            Assert.Equal(0, new Vector3(1, 1, 1).angle(new Vector3(2, 2, 2)), 6);
            // The indexer counts from 0, so index 2 is Z.
            Assert.Equal(3, a[2]);

            Near(5, 7, 9, P(1, 2, 3) + b);
            Near(3, 3, 3, P(4, 5, 6) - P(1, 2, 3));
            Assert.False(Point3d.Invalid().IsValid());
        }

        [Fact]
        public void PlaneDistanceAndRayHit()
        {
            Plane plane = new Plane(P(0, 0, 1), new Vector3(0, 0, 1));
            Assert.Equal(2, plane.GetDistance(P(5, 5, 3)), 6);
            // The direction need not be unit length: starting from z 5, the plane at z 1 is
            // reached after 0.4 of (0,0,-10).
            Near(2, 3, 1, plane.GetIntersectPoint(P(2, 3, 5), new Vector3(0, 0, -10)));
            // A direction along the plane, or one pointing away from it, finds no hit and returns
            // an invalid point.
            Assert.False(plane.GetIntersectPoint(P(2, 3, 5), new Vector3(1, 0, 0)).IsValid());
            Assert.False(plane.GetIntersectPoint(P(2, 3, 5), new Vector3(0, 0, 1)).IsValid());
        }

        [Fact]
        public void TrianglesIntersectAcrossAndInOnePlane()
        {
            Triangle flat = new Triangle(P(0, 0), P(2, 0), P(0, 2));
            // The next triangles cross z = 0 inside flat near (0.5, 0.5), lie wholly above it, and
            // cross it along y = 3 where flat has no area.
            Assert.True(flat.IsIntersecting(new Triangle(P(0.5f, 0.5f, -1), P(0.5f, 0.5f, 1), P(1.5f, 0.2f, 0))));
            Assert.False(flat.IsIntersecting(new Triangle(P(0.5f, 0.5f, 1), P(0.5f, 0.5f, 2), P(1.5f, 0.2f, 1))));
            Assert.False(flat.IsIntersecting(new Triangle(P(3, 3, -1), P(3, 3, 1), P(4, 3, 0))));

            // coplanar: overlapping, one inside the other, and far apart
            Assert.True(flat.IsIntersecting(new Triangle(P(1, 0), P(3, 0), P(1, 2))));
            // No edges cross here; the triangle lies wholly inside flat and still counts.
            Assert.True(flat.IsIntersecting(new Triangle(P(0.1f, 0.1f), P(0.5f, 0.1f), P(0.1f, 0.5f))));
            Assert.False(flat.IsIntersecting(new Triangle(P(5, 5), P(6, 5), P(5, 6))));
        }

        [Fact]
        public void PolygonInsideCentreAreaAndIntersection()
        {
            Polygon square = new Polygon(Square(0, 0, 1));
            Assert.True(square.IsInside(P(0.47f, 0.77f)));
            Assert.True(square.IsInside(P(0.51f, 0.53f)));
            // The corner counts as inside, so the boundary is included.
            Assert.True(square.IsInside(P(1, 1)));
            Assert.False(square.IsInside(P(1.5f, 0.5f)));
            Near(0.5, 0.5, 0, square.GetCenter());
            Assert.Equal(1, Polygon.PolygonArea(square.GetPoints()), 6);

            Assert.True(square.IsIntersecting(new Polygon(Square(0.5f, 0.5f, 1))));
            Assert.False(square.IsIntersecting(new Polygon(Square(3, 3, 1))));
        }

        [Fact]
        public void PolygonVertexTypeAndDirection()
        {
            Point3d[] ccw = { P(1, 1), P(-1, 1), P(-1, -1), P(1, -1) };
            Assert.Equal(PolygonDirection.CounterClockwise, Polygon.GetDirection(ccw));
            Polygon.ReversePointDirection(ccw);
            Assert.Equal(PolygonDirection.Clockwise, Polygon.GetDirection(ccw));
            Assert.Equal(PolygonDirection.Unknown, Polygon.GetDirection(new Point3d[] { P(1, 1), P(2, 2) }));

            // clockwise L shape: (1,1) is its reflex corner
            Point3d[] l = { P(0, 0), P(0, 2), P(1, 2), P(1, 1), P(2, 1), P(2, 0) };
            Polygon shape = new Polygon(l);
            Assert.Equal(PolygonType.Convex, shape.GetVertexType(l[1]));
            Assert.Equal(PolygonType.Concave, shape.GetVertexType(l[3]));
            // P(0, 0) has the same coordinates as l[0] but is a new object, so vertices are
            // matched by reference.
            Assert.Equal(PolygonType.Unknown, shape.GetVertexType(P(0, 0)));
            // Neighbours wrap round: the first point's previous is the last.
            Assert.Same(l[5], shape.GetPreviousPoint(l[0]));
            Assert.Same(l[0], shape.GetNextPoint(l[5]));
        }

        [Fact]
        public void PolygonTrianglesCoverConcaveShapesInEitherWinding()
        {
            Point3d[] ccw = { P(0, 0), P(2, 0), P(2, 1), P(1, 1), P(1, 2), P(0, 2) };
            // Cloning the array shares the Point3d objects; only their order is reversed.
            Point3d[] cw = (Point3d[])ccw.Clone();
            Array.Reverse(cw);
            foreach (Point3d[] points in new[] { ccw, cw })
            {
                // Kept so the check below can confirm that triangulating leaves the caller's order
                // alone.
                Point3d[] before = (Point3d[])points.Clone();
                Triangle[] triangles = new Polygon(points).GetTriangles();
                // Six corners give 6 - 2 = 4 triangles.
                Assert.Equal(4, triangles.Length);
                double area = 0;
                foreach (Triangle t in triangles)
                {
                    area += Math.Abs(Polygon.PolygonArea(t.GetPoints()));
                    // no triangle covers the missing corner square
                    Assert.False(new Polygon(t.GetPoints()).IsInside(P(1.5f, 1.5f)));
                }
                // The L is a 2 by 2 square less one unit corner, so its area is 3.
                Assert.Equal(3, area, 6);
                Assert.Equal(before, points);
            }
            // A triangle yields exactly one triangle.
            Assert.Single(new Polygon(new Point3d[] { P(0, 0), P(1, 0), P(0, 1) }).GetTriangles());
        }

        [Fact]
        public void PolygonTransformTurnsScalesAndMoves()
        {
            Point3d[] points = Square(1, 0, 1);
            transformation trans = TurnZ(90, 1, 0);
            trans.xScale = 2;
            trans.xTrans = 10;
            // Transform moves the caller's points in place, as the assertions read the same array.
            new Polygon(points).Transform(trans);
            // (2,0) turns about (1,0) to (1,1), then x doubles and moves by 10
            Near(12, 0, 0, points[0]);
            Near(12, 1, 0, points[1]);
            // (2,1) turns to (0,1), doubles to 0 in x and moves to 10.
            Near(10, 1, 0, points[2]);
        }

        [Fact]
        public void BoundingBoxSizesAxesCentreAndAABB()
        {
            BoundingBox box = new BoundingBox(1, 2, 3, 2, 3, 4);
            float x = 0, y = 0, z = 0, xs = 0, ys = 0, zs = 0;
            box.getBoundingBox(ref x, ref y, ref z, ref xs, ref ys, ref zs);
            Assert.Equal(new float[] { 1, 2, 3, 2, 3, 4 }, new[] { x, y, z, xs, ys, zs });
            Near(1, 0, 0, box.GetXVector());
            Near(0, 1, 0, box.GetYVector());
            Near(0, 0, 1, box.GetZVector());
            Assert.Equal(new double[] { 2, 3, 4 }, new[] { box.GetWidth(), box.GetDepth(), box.GetHeight() });
            // The centre is the corner plus half of each size: 1+1, 2+1.5, 3+2.
            Near(2, 3.5, 5, box.GetCenter());
            Vector3 min = new Vector3(), max = new Vector3();
            box.GetAABB(ref min, ref max);
            Near(1, 2, 3, min);
            // The axis-aligned maximum is the corner plus the size: 1+2, 2+3, 3+4.
            Near(3, 5, 7, max);
            Assert.Equal(4, box.GetBasePoints().Length);
        }

        [Fact]
        public void BoundingBoxRotateTransformAndMatrix()
        {
            BoundingBox box = new BoundingBox(0, 0, 0, 1, 2, 3);
            box.Rotate(TurnZ(90, 0, 0));
            float x = 0, y = 0, z = 0, xs = 0, ys = 0, zs = 0;
            box.getBoundingBox(ref x, ref y, ref z, ref xs, ref ys, ref zs);
            // The reported sizes are signed: the 2-long y edge now points along -x, and the 1-long
            // x edge along +y.
            Assert.Equal(-2, xs, 4);
            Assert.Equal(1, ys, 4);
            Near(0, 1, 0, box.GetXVector());

            BoundingBox scaled = new BoundingBox(0, 0, 0, 1, 1, 1);
            transformation trans = new transformation();
            trans.xScale = 2;
            trans.zTrans = 5;
            scaled.Transform(trans);
            // Corner 6 is (1,1,1): x doubles and z gains 5, giving (2,1,6).
            Near(2, 1, 6, scaled.GetPoints()[6]);

            Matrix4 mat = Matrix4.rotate(Math.PI / 2, 0, 0);
            // Translate adds the move after the turn, so the move itself is not turned.
            mat.Translate(1, 0, 0);
            BoundingBox moved = new BoundingBox(0, 0, 0, 1, 1, 1);
            // Corner 3 is (0,1,0). A quarter turn about x sends (x,y,z) to (x,-z,y), giving
            // (0,0,1), and then x gains 1.
            moved.ApplyMatrix(mat);
            // y turns into z about x, then the box moves along x
            Near(1, 0, 1, moved.GetPoints()[3]);
        }

        [Fact]
        public void BoundingBoxesIntersectWhenTouchingOnEveryAxis()
        {
            BoundingBox box = new BoundingBox(0, 0, 0, 1, 1, 1);
            Assert.True(box.IsIntersecting(new BoundingBox(0.5f, 0.5f, 0.5f, 1, 1, 1)));
            // Boxes that only share a face, at x 1, y 1 or z 1, count as intersecting.
            Assert.True(box.IsIntersecting(new BoundingBox(1, 0, 0, 1, 1, 1)));
            Assert.True(box.IsIntersecting(new BoundingBox(0, 1, 0, 1, 1, 1)));
            Assert.True(box.IsIntersecting(new BoundingBox(0, 0, 1, 1, 1, 1)));
            Assert.False(box.IsIntersecting(new BoundingBox(0, 1.1f, 0, 1, 1, 1)));

            // turned boxes: the corner of one swings into the other, or stays clear of it
            BoundingBox turned = new BoundingBox(1.2f, 0, 0, 1, 1, 1);
            // Unturned, the 0.2 gap along x keeps them apart.
            Assert.False(box.IsIntersecting(turned));
            // A 45-degree turn about (1.2,0) swings its corner (1.2,1) to about (0.49,0.71),
            // inside box.
            turned.Rotate(TurnZ(45, 1.2f, 0));
            Assert.True(box.IsIntersecting(turned));
            BoundingBox clear = new BoundingBox(1.5f, 1.5f, 0, 1, 1, 1);
            // Turned about its own centre (2,2), its nearest corners reach about (1.29,2) and
            // (2,1.29), still outside the unit box.
            clear.Rotate(TurnZ(45, 2, 2));
            Assert.False(box.IsIntersecting(clear));
        }

        [Fact]
        public void BoundingBoxIntersectionDistanceSidePlaneAndLength()
        {
            BoundingBox upper = new BoundingBox(0, 0, 1.5f, 1, 1, 1.5f);
            BoundingBox lower = new BoundingBox(0, 0, 0, 1, 1, 2);
            Vector3 up = new Vector3(0, 0, 1);
            // Upper spans z 1.5 to 3 and lower spans 0 to 2, so they overlap by 0.5 along up.
            Assert.Equal(0.5, upper.GetIntersectionDistance(lower, up), 4);
            Assert.Equal(0, upper.GetIntersectionDistance(new BoundingBox(5, 5, 5, 1, 1, 1), up));

            Assert.Equal(0, lower.GetSide(up));
            Assert.Equal(1, lower.GetSide(-up));
            // GetSide maps up to 0, down to 1 and +x to 5.
            Assert.Equal(5, lower.GetSide(new Vector3(1, 0, 0)));
            Plane top = lower.GetPlane(1);
            // Plane 1 lies one unit from z 3, which fits the z 2 face of lower rather than its z 0
            // face.
            Assert.Equal(1, top.GetDistance(P(0, 0, 3)), 4);

            BoundingBox box = new BoundingBox(0, 0, 0, 2, 3, 4);
            Assert.Equal(2, box.GetLength(new Vector3(1, 0, 0)), 4);
            Assert.Equal(4, box.GetLength(new Vector3(0, 0, 1)), 4);
            Assert.Equal(0, box.GetLength(Vector3.Zero()));
            // a cube's far corner lies on three faces at once
            Assert.Equal(2 * Math.Sqrt(3), new BoundingBox(0, 0, 0, 2, 2, 2).GetLength(new Vector3(1, 1, 1)), 4);
        }

        [Fact]
        public void BoundingBoxUnionAndMeasurePoints()
        {
            BoundingBox a = new BoundingBox(0, 0, 0, 1, 1, 1);
            BoundingBox b = new BoundingBox(3, 2, 1, 1, 1, 1);
            Vector3 min = new Vector3(), max = new Vector3();
            a.GetUnion(b).GetAABB(ref min, ref max);
            Near(0, 0, 0, min);
            // The union spans from a's corner (0,0,0) to b's far corner (4,3,2).
            Near(4, 3, 2, max);

            Point3d[] measure = a.GetMeasurePoints(b);
            Near(1, 1, 0, measure[0]);
            // a's corner (1,1) and b's corner (3,2) face each other in x and y; both come back
            // with z 0, though b starts at z 1.
            Near(3, 2, 0, measure[1]);
        }

        [Fact]
        public void FormulaAndConditionParsing()
        {
            FormParser parser = new FormParser();
            parser.solveVariable += (sender, args) => args.Variable == "$a$" ? "2" : "3";
            ArrayList objects = new ArrayList();
            Assert.Equal("42", parser.ParseFormula("2*3+12*3", objects));
            // Multiplication binds first in either order: 6 + 36 = 42.
            Assert.Equal("42", parser.ParseFormula("12*3+2*3", objects));
            // Evaluation runs left to right: ((1-2)+11)-2 = 8, not 1-(2+11)-2.
            Assert.Equal("8", parser.ParseFormula("1-2+11-2", objects));
            Assert.Equal("-10", parser.ParseFormula("2-3*4", objects));
            Assert.Equal("5", parser.ParseFormula("$a$+$b$", objects));
            // A number before a bracket multiplies it: 4 * 5 = 20.
            Assert.Equal("20", parser.ParseFormula("4($a$+$b$)", objects));
            // Division is not integer division: 3/2 stays 1.5.
            Assert.Equal("1.5", parser.ParseFormula("3/2", objects));
            Assert.Equal("5", parser.ParseFormula("sqrt(16)+1", objects));

            Assert.True(parser.ParseCondition("$a$ < $b$", objects));
            // 2*2 = 4 is not >= 5.
            Assert.False(parser.ParseCondition("$a$*2 >= 5", objects));
            Assert.True(parser.ParseCondition("3 != 2", objects));
            // && needs both comparisons to hold, and 3 > 4 fails.
            Assert.False(parser.ParseCondition("1 < 2 && 3 > 4", objects));
            // An expression without a comparison is rejected with FormatException.
            Assert.Throws<FormatException>(() => parser.ParseCondition("2+2", objects));
            Assert.Throws<FormatException>(() => parser.ParseCondition("1 = 1", objects));
        }
    }
}
