''' <summary>
''' The 50 states in alphabetical order; every array below keeps that same order.
''' </summary>
Public Module modStateData

    ''' <summary>
    ''' Each index names one state in all five arrays, so any insert, removal or reorder here must
    ''' be made at the same position in capitals, stateBird, stateFlower and stateHood. For example,
    ''' index 1 is Alaska, and the tests expect Juneau, 1959, Forget-me-not and Willow Ptarmigan at
    ''' index 1 in the other arrays. The tests also expect the answer list and the state list box to
    ''' hold exactly this array, in this order.
    ''' </summary>
    Public states() As String = {"Alabama", "Alaska", "Arizona", "Arkansas", "California", _
        "Colorado", "Connecticut", "Delaware", "Florida", "Georgia", _
        "Hawaii", "Idaho", "Illinois", "Indiana", "Iowa", _
        "Kansas", "Kentucky", "Louisiana", "Maine", "Maryland", _
        "Massachusetts", "Michigan", "Minnesota", "Mississippi", "Missouri", _
        "Montana", "Nebraska", "Nevada", "New Hampshire", "New Jersey", _
        "New Mexico", "New York", "North Carolina", "North Dakota", "Ohio", _
        "Oklahoma", "Oregon", "Pennsylvania", "Rhode Island", "South Carolina", _
        "South Dakota", "Tennessee", "Texas", "Utah", "Vermont", _
        "Virginia", "Washington", "West Virginia", "Wisconsin", "Wyoming"}

    ''' <summary>
    ''' The tests find the asked question with Single over every index, matching either question
    ''' wording, so two equal capitals would make that lookup throw. The capital for states(i) is
    ''' capitals(i), and the wrong-answer test takes the first entry that differs from the right
    ''' one, which is Montgomery unless Montgomery itself was asked.
    ''' </summary>
    Public capitals() As String = {"Montgomery", "Juneau", "Phoenix", "Little Rock", "Sacramento", _
        "Denver", "Hartford", "Dover", "Tallahassee", "Atlanta", _
        "Honolulu", "Boise", "Springfield", "Indianapolis", "Des Moines", _
        "Topeka", "Frankfort", "Baton Rouge", "Augusta", "Annapolis", _
        "Boston", "Lansing", "Saint Paul", "Jackson", "Jefferson City", _
        "Helena", "Lincoln", "Carson City", "Concord", "Trenton", _
        "Santa Fe", "Albany", "Raleigh", "Bismarck", "Columbus", _
        "Oklahoma City", "Salem", "Harrisburg", "Providence", "Columbia", _
        "Pierre", "Nashville", "Austin", "Salt Lake City", "Montpelier", _
        "Richmond", "Olympia", "Charleston", "Madison", "Cheyenne"}

    ''' <summary>
    ''' Entries repeat, for example Northern Cardinal and Western Meadowlark, so a bird cannot
    ''' identify its state. Lookups must go from the state's index to the bird, never the other way.
    ''' </summary>
    Public stateBird() As String = {"Yellowhammer", "Willow Ptarmigan", "Cactus Wren", "Northern Mockingbird", "California Quail", _
        "Lark Bunting", "American Robin", "Blue Hen Chicken", "Northern Mockingbird", "Brown Thrasher", _
        "Nene", "Mountain Bluebird", "Northern Cardinal", "Northern Cardinal", "Eastern Goldfinch", _
        "Western Meadowlark", "Northern Cardinal", "Brown Pelican", "Black-capped Chickadee", "Baltimore Oriole", _
        "Black-capped Chickadee", "American Robin", "Common Loon", "Northern Mockingbird", "Eastern Bluebird", _
        "Western Meadowlark", "Western Meadowlark", "Mountain Bluebird", "Purple Finch", "Eastern Goldfinch", _
        "Greater Roadrunner", "Eastern Bluebird", "Northern Cardinal", "Western Meadowlark", "Northern Cardinal", _
        "Scissor-tailed Flycatcher", "Western Meadowlark", "Ruffed Grouse", "Rhode Island Red", "Carolina Wren", _
        "Ring-necked Pheasant", "Northern Mockingbird", "Northern Mockingbird", "California Gull", "Hermit Thrush", _
        "Northern Cardinal", "Willow Goldfinch", "Northern Cardinal", "American Robin", "Western Meadowlark"}

    ''' <summary>
    ''' As with the birds, names such as Violet and Magnolia repeat, so this array is read only by
    ''' index. The last entry, index 49, must stay Wyoming's Indian Paintbrush, as the tests check
    ''' it.
    ''' </summary>
    Public stateFlower() As String = {"Camellia", "Forget-me-not", "Saguaro Cactus Blossom", "Apple Blossom", "California Poppy", _
        "Rocky Mountain Columbine", "Mountain Laurel", "Peach Blossom", "Orange Blossom", "Cherokee Rose", _
        "Yellow Hibiscus", "Syringa", "Violet", "Peony", "Wild Prairie Rose", _
        "Sunflower", "Goldenrod", "Magnolia", "White Pine Cone and Tassel", "Black-eyed Susan", _
        "Mayflower", "Apple Blossom", "Pink and White Lady's Slipper", "Magnolia", "Hawthorn", _
        "Bitterroot", "Goldenrod", "Sagebrush", "Purple Lilac", "Violet", _
        "Yucca Flower", "Rose", "Flowering Dogwood", "Wild Prairie Rose", "Scarlet Carnation", _
        "Oklahoma Rose", "Oregon Grape", "Mountain Laurel", "Violet", "Yellow Jessamine", _
        "Pasque Flower", "Iris", "Bluebonnet", "Sego Lily", "Red Clover", _
        "American Dogwood", "Coast Rhododendron", "Rhododendron", "Wood Violet", "Indian Paintbrush"}

    ''' <summary>
    ''' Years are plain integers, not dates, and the info window is expected to show one as its
    ''' digits, as "1959" for Alaska at index 1. Several states share a year, such as 1788, so a
    ''' year never identifies a state.
    ''' </summary>
    Public stateHood() As Integer = {1819, 1959, 1912, 1836, 1850, _
        1876, 1788, 1787, 1845, 1788, _
        1959, 1890, 1818, 1816, 1846, _
        1861, 1792, 1812, 1820, 1788, _
        1788, 1837, 1858, 1817, 1821, _
        1889, 1867, 1864, 1788, 1787, _
        1912, 1788, 1789, 1889, 1803, _
        1907, 1859, 1787, 1790, 1788, _
        1889, 1796, 1845, 1896, 1791, _
        1788, 1889, 1863, 1848, 1890}

End Module
