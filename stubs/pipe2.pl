#!/usr/bin/perl
# Stand-in for step 2 of the outside pipeline, redundancy check: reads <project>/data2, drops
# repeated identical sequences and writes the rest to <project>/data3/.
use strict;
use warnings;
use FindBin;
use lib $FindBin::Bin;
use Pipeline;

my @set = settings('set_pipe2.txt');
my $project = $set[13];
logline("Dropping repeated sequences in $project/data2");
fail("No folder $project/data2") unless -d "$project/data2";
my ($files, @seqs) = read_fasta("$project/data2");
my %seen;
my @unique = grep { !$seen{ uc $_->[1] }++ } @seqs;
logline(scalar(@seqs) . " sequences read");
logline(scalar(@seqs) - scalar(@unique) . " repeated sequences dropped");
write_fasta("$project/data3", @unique);
logline(scalar(@unique) . " sequences written to $project/data3");
finish();
